Namespace Smeta
    ''' <summary>Choice of a node of the construction object tree; SObjectId is its id.</summary>
    Public Class SObjectSelectForm
        Inherits UniversalGrid

        Public Sub New()
            MyBase.New(New UniversalGridControl("ss.SObjects_Select", "Ид."))
            Ugc.CreateParentChildHierarchy("CodeOutline", "Наименование")
            tsbAdd.Visible = False
            tsbEdit.Visible = False
            tsbDelete.Visible = False
        End Sub

        Public ReadOnly Property SObjectId As Integer
            Get
                Return CInt(Ugc.GetFocusedKey())
            End Get
        End Property
    End Class
End Namespace
