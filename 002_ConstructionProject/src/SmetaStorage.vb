Namespace Smeta
    ''' <summary>
    ''' The records of an ARPS estimate file (document heading, chapters, positions, resources,
    ''' coefficients…), read once in file order and kept, so they can be walked more than once.
    ''' </summary>
    Friend Class SmetaStorage
        Public ReadOnly Records As New List(Of ARPSScheme.Record)

        Public Sub New(ByVal source As ARPS)
            Do
                Dim rec = source.ReadNext()
                If rec Is Nothing Then Exit Do
                Records.Add(rec)
            Loop
        End Sub
    End Class
End Namespace
