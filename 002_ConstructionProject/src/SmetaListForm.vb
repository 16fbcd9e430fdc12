''' <summary>
''' Read-only pick list of smetas loaded through ss.Smeta_Select with add, edit and delete hidden;
''' SelectedSmetaId reads the focused row key as an Integer and writes through SelectedCode as text.
''' </summary>
Public Class SmetaListForm
    Inherits UniversalGrid
    Sub New()
        MyBase.New("ss.Smeta_Select", "Ид.")
        Text = "Выберите смету"

        tsbAdd.Visible = False
        tsbDelete.Visible = False
        tsbEdit.Visible = False
    End Sub
    Property SelectedSmetaId As Integer
        Get
            Return CInt(Ugc.GetFocusedKey())
        End Get
        Set(value As Integer)
            SelectedCode = CStr(value)
        End Set
    End Property
End Class
