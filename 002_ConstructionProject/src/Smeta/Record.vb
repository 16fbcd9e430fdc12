Namespace Smeta
    Partial Class ARPSScheme
        ''' <summary>
        ''' Общие элементы всех типов записей
        ''' </summary>
        Class Record
            Public Type As RecordType = RecordType.None 'Тип
            ''' <summary>Порядковый номер в файле начиная с 
            ''' 0 (считает файл создавший экземпляр класса Record)</summary>
            Public Line As Integer
            Public Deleted As Boolean = False
            Public Sub New(ByVal recordType As RecordType)
                Type = recordType
            End Sub
            Public Overrides Function ToString() As String
                Return (String.Format("ARPS.Record: Type: {0}", Type.ToString))
            End Function
            Public Function Clone() As Record
                Return Me.MemberwiseClone
            End Function
        End Class
    End Class
End Namespace
