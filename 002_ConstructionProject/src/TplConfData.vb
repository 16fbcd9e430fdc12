''' <summary>
''' Serializable holder for a configuration file: its file name, configuration name and file
''' contents as text. Each setter stores the value only when it differs from the current one. The
''' constructor sends its arguments through these setters.
''' </summary>
<Serializable>
Public Class TplConfData


    Private _ConfigName As String
    Private _FileData As String
    Private _FileName As String
    Public Property FileName() As String
        Get
            Return _FileName
        End Get
        Set(ByVal value As String)
            ' VB string comparison treats Nothing as an empty string, so assigning Nothing over ""
            ' keeps "".
            If value <> _FileName Then
                _FileName = value
            End If
        End Set
    End Property
    Public Property ConfigName() As String
        Get
            Return _ConfigName
        End Get
        Set(ByVal value As String)
            If value <> _ConfigName Then
                _ConfigName = value
            End If
        End Set
    End Property
    Public Property FileData() As String
        Get
            Return _FileData
        End Get
        Set(ByVal value As String)
            If value <> _FileData Then
                _FileData = value
            End If
        End Set
    End Property

    Public Sub New(ByVal fileName As String, ByVal configName As String, ByVal filedata As String)

        Me.FileName = fileName
        Me.ConfigName = configName
        Me.FileData = filedata
    End Sub

End Class
