' A dialog builds a formula by appending bracketed field references, chosen from a scheme combo
' and a field combo, to the formula text box, and returns it through DialogResult. Picking a
' scheme reloads that scheme's fields, and the group option is enabled only for the scheme the
' dialog was opened with. SqlGrant holds one role's or user's view permissions. It serializes a
' grant list to XML for the xls.GrantSave procedure and rebuilds the list from the rows of
' xls.GrantSelect.
Imports System.ComponentModel
Public Class FormulaConstructor
    Private _schemeId As Integer
    Private _schemeList As New BindingList(Of XlsScheme)
    Private _schemeFiedList As New BindingList(Of XlsSchemeFields)
    ''' <summary>
    ''' Starting at -1 means the first selection, even at index 0, differs from this value and loads
    ''' the field list.
    ''' </summary>
    Private _selectedScheme As Integer = -1

    Public Sub New(schemeId As Integer, formula As String)
        InitializeComponent()
        _schemeId = schemeId
        _schemeList = XlsScheme.GetList()
        If schemeId <> 0 Then
            ' Single throws if no scheme has this Id. The label is changed in the list before
            ' binding, so the combo shows it for the current scheme.
            _schemeList.Single(Function(q) q.Id = schemeId).SchemeName = "Текущая схема"
        End If
        cbScheme.ValueMember = "Id"
        cbScheme.DisplayMember = "SchemeName"
        cbScheme.DataSource = _schemeList

        cbSchemeField.ValueMember = "Id"
        cbSchemeField.DisplayMember = "Header"

        If schemeId <> 0 Then
            ' A schemeId of 0 leaves the combo on whatever item binding selected first.
            cbScheme.SelectedValue = _schemeId
        End If

        tbFormula.Text = formula
    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub cbScheme_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbScheme.SelectedIndexChanged
        ' The last handled index is remembered, so a repeated event for the same scheme does not
        ' reload its fields.
        If cbScheme.SelectedIndex <> _selectedScheme Then
            _selectedScheme = cbScheme.SelectedIndex
            _schemeFiedList = XlsSchemeFields.GetListBySchemeId(CInt(cbScheme.SelectedValue))
            cbSchemeField.DataSource = _schemeFiedList
            cbIsGroup.Enabled = (cbScheme.SelectedValue = _schemeId)
        End If
    End Sub

    Private Sub bAddField_Click(sender As Object, e As EventArgs) Handles bAddField.Click
        Dim field As String = ""
        ' Three reference shapes are possible. On the current scheme with group checked, a field
        ' shows as [GroupText.Amount]. On another scheme named Sales, it shows as
        ' [Sales].[Amount]. Otherwise it is just [Amount].
        If cbScheme.SelectedValue = _schemeId And cbIsGroup.Checked Then
            field &= $"[{cbIsGroup.Text}.{cbSchemeField.Text}]"
        ElseIf cbScheme.SelectedValue <> _schemeId Then
            field &= $"[{cbScheme.Text}].[{cbSchemeField.Text}]"
        Else
            field &= $"[{cbSchemeField.Text}]"
        End If
        ' The reference is always appended at the end of the text, not at the caret.
        tbFormula.Text &= field
    End Sub

    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        ' Setting DialogResult closes a modal dialog, and the caller then reads the formula text.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class

Public Class SqlGrant
    Public Property Name As String
    Public Property IsRole As Boolean
    Public Property IsUser As Boolean
    Public Property IsSelect As Boolean
    Public Property IsInsert As Boolean
    Public Property IsUpdate As Boolean
    Public Property IsDelete As Boolean

    ''' <summary>
    ''' The defaults are two roles: Admins has all four rights and Users has select only.
    ''' </summary>
    Public Shared Function GetNewList() As BindingList(Of SqlGrant)
        Dim result As New BindingList(Of SqlGrant)
        Dim admin As New SqlGrant()

        admin.Name = "Admins"
        admin.IsRole = True
        admin.IsSelect = True
        admin.IsInsert = True
        admin.IsUpdate = True
        admin.IsDelete = True

        Dim users As New SqlGrant()
        users.Name = "Users"
        users.IsRole = True
        users.IsSelect = True
        result.Add(admin)
        result.Add(users)
        Return result
    End Function

    Public Shared Sub Save(grantList As BindingList(Of SqlGrant), viewName As String)
        Try
            Dim sw As New IO.StringWriter()
            ' The XML element names follow the public property names, so renaming a property
            ' changes what is sent.
            Dim xs As New Xml.Serialization.XmlSerializer(GetType(BindingList(Of SqlGrant)))
            xs.Serialize(sw, grantList)
            ' CommonMisc.db is shared and must already be open for ExecuteNonQuery to run.
            Dim cmd As New SqlClient.SqlCommand("xls.GrantSave", CommonMisc.db)
            cmd.CommandType = CommandType.StoredProcedure

            cmd.Parameters.AddWithValue("ViewName", viewName)
            cmd.Parameters.Add("GrantList", SqlDbType.Xml).Value = sw.ToString()
            cmd.ExecuteNonQuery()
            sw.Close()
        Catch ex As System.Exception
            ' Errors are shown to the user and not rethrown, so the caller cannot tell that the
            ' save failed.
            ErrorMessage.Show(ex)
        End Try
    End Sub

    Public Shared Function SelectList(viewName As String) As BindingList(Of SqlGrant)
        Dim result As New BindingList(Of SqlGrant)
        Try
            Dim cmd As New SqlClient.SqlCommand("xls.GrantSelect", CommonMisc.db)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("ViewName", viewName)

            Dim dr = cmd.ExecuteReader()
            While dr.Read
                Dim grant As New SqlGrant()
                grant.Name = dr("Name").ToString()
                ' CBool throws on a DBNull column, which ends reading at that row.
                grant.IsRole = CBool(dr("IsRole"))
                grant.IsUser = CBool(dr("IsUser"))
                grant.IsSelect = CBool(dr("IsSelect"))
                grant.IsInsert = CBool(dr("IsInsert"))
                grant.IsDelete = CBool(dr("IsDelete"))
                grant.IsUpdate = CBool(dr("IsUpdate"))
                result.Add(grant)
            End While
        Catch ex As System.Exception
            ErrorMessage.Show(ex)
        End Try
        ' After an error, this holds only the rows read before it, and it may be empty.
        Return result
    End Function
End Class
