' Stand-in for MPXJ's mpp.MPPReader and reader.UniversalProjectReader. The host stand-in keeps its
' projects as MSPDI XML whatever the file's extension, so MPPReader reads that; a binary MPP file
' of the real host (an OLE compound document) is beyond this stand-in and is refused.
' UniversalProjectReader tells MPX, MSPDI and Primavera PMXML apart by their content.
Namespace net.sf.mpxj.mpp

    Public Class MPPReader
        Private Shared ReadOnly CompoundDocument As Byte() = {&HD0, &HCF, &H11, &HE0, &HA1, &HB1, &H1A, &HE1}
        Private _useRawTimephasedData As Boolean

        ''' <summary>Whether timephased data is given as stored rather than normalised; it is always as stored here.</summary>
        Public Sub setUseRawTimephasedData(value As Boolean)
            _useRawTimephasedData = value
        End Sub

        Public Function read(fileName As String) As ProjectFile
            If IsCompoundDocument(fileName) Then
                Throw New MPXJException("Binary MPP files are not supported; save the project as XML (MSPDI) to read it: " & fileName)
            End If
            Return New mspdi.MSPDIReader().read(fileName)
        End Function

        Friend Shared Function IsCompoundDocument(fileName As String) As Boolean
            Dim head(7) As Byte
            Using s = IO.File.OpenRead(fileName)
                Return s.Read(head, 0, 8) = 8 AndAlso head.SequenceEqual(CompoundDocument)
            End Using
        End Function
    End Class
End Namespace

Namespace net.sf.mpxj.reader

    Public Class UniversalProjectReader

        Public Function read(fileName As String) As ProjectFile
            If mpp.MPPReader.IsCompoundDocument(fileName) Then Return New mpp.MPPReader().read(fileName)
            Dim head(2) As Char
            Using r As New IO.StreamReader(fileName, detectEncodingFromByteOrderMarks:=True)
                r.Read(head, 0, 3)
            End Using
            If New String(head) = "MPX" Then Return New mpx.MPXReader().read(fileName)
            Dim doc As XDocument
            Try
                doc = XDocument.Load(fileName)
            Catch ex As Xml.XmlException
                Throw New MPXJException("Unsupported file type: " & fileName, ex)
            End Try
            Select Case doc.Root.Name.LocalName
                Case "Project" : Return New mspdi.MSPDIReader().read(doc, fileName)
                Case "APIBusinessObjects" : Return New primavera.PrimaveraPMFileReader().read(doc, fileName)
                Case Else : Throw New MPXJException("Unsupported file type: " & fileName)
            End Select
        End Function
    End Class
End Namespace
