''' <summary>
''' Grid over rows from [ss].[LocalSmeta_Select] with add, delete and select buttons hidden; editing
''' a numeric code opens its card as a dialog.
''' </summary>
Public Class LocalSmetaRef
	Inherits UniversalGrid

	Protected Overrides Sub EditItem(Code As String)
		If IsNumeric(Code) Then Call New LocalSmetaCard(CInt(Code)).ShowDialog()
	End Sub

	Public Sub New()
		MyBase.New("[ss].[LocalSmeta_Select]", "Ид.")
		Text = "Локальные сметы"
		tsbAdd.Visible = False
		tsbDelete.Visible = False
		tsbSelect.Visible = False
	End Sub
End Class
