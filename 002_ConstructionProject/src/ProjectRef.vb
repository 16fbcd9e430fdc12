' Shows projects read-only in the shared grid, keyed by "Код", with add, edit and delete hidden.
Imports UltraXLS
Public Class ProjectRef
    Inherits UniversalGrid
    Sub New()
        MyBase.New("[ss].[Project_Select]", "Код")
        Text = "Проекты"
        tsbAdd.Visible = False
        tsbEdit.Visible = False
        tsbDelete.Visible = False
    End Sub
End Class
