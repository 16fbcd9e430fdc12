''' <summary>Cell style ids of the outline (header, row header and task) columns of an exchange form.</summary>
Public NotInheritable Class stylesColumOutlineLevelIndexes
    Public Const sHDR As String = "sHDR"
    Public Const sROWHDR As String = "sROWHDR"
    Public Const sTASK As String = "sTASK"
End Class

''' <summary>Cell style ids of the value columns of an exchange form (totals and numbers).</summary>
Public NotInheritable Class stylesColummStyleIndexes
    Public Const sSUM As String = "sSUM"
    Public Const sNUM As String = "sNUM"
End Class
