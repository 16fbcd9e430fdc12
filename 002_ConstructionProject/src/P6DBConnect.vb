' A dialog that connects to a Primavera P6 database over JDBC (SQL Server or Oracle), lists its
' projects in a grid, and reads the chosen project into pj through the MPXJ database reader. The
' form opens collapsed to the connection panel. A successful connect expands it to the stored full
' height and fills the grid from the reader's project list. The open connection is held in P6Conn,
' so it is closed on reconnect and when the form closes. Callers read pj after the dialog closes;
' it stays Nothing unless a project read succeeded.
Imports java.sql
Imports java.util
Imports net.sf.mpxj
Imports net.sf.mpxj.primavera
Imports System.Windows.Forms
Public Class P6DBConnect
    ''' <summary>
    ''' Result for the caller, set only by ReadSelectedProject.
    ''' </summary>
    Public pj As ProjectFile = Nothing
    ''' <summary>
    ''' Designer height captured at Load before the project panel is collapsed, and restored once a
    ''' connection succeeds.
    ''' </summary>
    Private fullHeight As Integer
    Private PMDBreader As PrimaveraDatabaseReader
    ''' <summary>
    ''' Kept separately from the reader so FormClosed and later reconnects can close it.
    ''' </summary>
    Private P6Conn As Connection = Nothing
    'bt_connect
    Private Sub bt_OK_Click(sender As Object, e As EventArgs) Handles bt_OK.Click
        Cursor = Cursors.WaitCursor
        CheckConnection()
        Cursor = Cursors.Default
    End Sub
    'bt_cancel
    Private Sub bt_Cancel_Click(sender As Object, e As EventArgs) Handles bt_Cancel.Click
        Close()
    End Sub

    Private Sub P6DBConnect_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If P6Conn IsNot Nothing Then P6Conn.close()
        P6Conn = Nothing
    End Sub

    Private Function CheckConnection() As Boolean
        'This function check a selected database
        Dim jDBconn As Connection = Nothing
        Dim jdbcUrl As String
        ' The password box is not checked, so an empty password is passed through.
        If String.IsNullOrEmpty(tb_sql.Text) OrElse String.IsNullOrEmpty(tb_db.Text) OrElse String.IsNullOrEmpty(tb_User.Text) Then
            MsgBox(My.Resources.messages.IMPEX_Connect_FillAllField)
            Return False
        End If
        ' Only the two listed items build a connection; any other item leaves jDBconn Nothing, and
        ' the check below returns False.
        Select Case cb_sqltype.SelectedItem.ToString()
            Case "MS SQL"
                jdbcUrl = String.Format("jdbc:sqlserver://{0}; databaseName={1}", tb_sql.Text, tb_db.Text)
                DriverManager.registerDriver(New com.microsoft.sqlserver.jdbc.SQLServerDriver())
                Try
                    jDBconn = DriverManager.getConnection(jdbcUrl, tb_User.Text, tb_Pwd.Text)
                Catch ex As Exception
                    MsgBox($"MSSQL connection failed,  {ex.Message}")
                    Return False
                End Try
            Case "ORACLE"
                ' Oracle uses a fixed port and treats the database box as the SID; host "srv" with
                ' SID "PMDB" gives jdbc:oracle:thin:@srv:1521:PMDB.
                jdbcUrl = String.Format("jdbc:oracle:thin:@{0}:1521:{1}", tb_sql.Text, tb_db.Text)
                DriverManager.registerDriver(New oracle.jdbc.driver.OracleDriver())
                Try
                    jDBconn = DriverManager.getConnection(jdbcUrl, tb_User.Text, tb_Pwd.Text)
                Catch ex As Exception
                    MsgBox($"ORACLE db connection Failed,  {ex.Message}")
                    Return False
                End Try
        End Select
        If jDBconn Is Nothing Then
            Return False
        Else
            ' Closing the previous connection first means repeated Connect clicks leave only one
            ' connection open.
            If P6Conn IsNot Nothing Then P6Conn.close()
            P6Conn = jDBconn
            PMDBreader = New PrimaveraDatabaseReader
            PMDBreader.setConnection(jDBconn)
            SplitContainer1.Panel2Collapsed = False
            Height = fullHeight
            ' listProjects returns a Java map of project id to name, converted by MapToDictionary
            ' for binding.
            PjGridUpdate(PMDBreader.listProjects())

        End If
        Return True
    End Function
    Private Sub PjGridUpdate(pjMap As Map)
        Dim PjNameDic As Dictionary(Of Integer, String)
        PjNameDic = MapToDictionary(pjMap)
        ' Column 0 (Id) is hidden below but is still read by ReadSelectedProject to pick the
        ' project.
        Dim mycol = From key In PjNameDic
                    Select New With {Key .Id = key.Key, Key .Project = key.Value}
        dgw_projects.DataSource = mycol.ToArray
        dgw_projects.Columns(0).Visible = False
        dgw_projects.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    Public Shared Function MapToDictionary(map As java.util.Map) As Dictionary(Of Integer, String)
        Dim dictionary1 As New Dictionary(Of Integer, String)
        If map Is Nothing Then Return dictionary1
        ' Each key is cast to java.lang.Integer, so a key of another type throws. A repeated
        ' integer key would make Add throw.
        Dim A As java.util.Iterator = map.keySet.iterator
        Do While A.hasNext
            Dim key As Object = A.next
            dictionary1.Add(CType(key, java.lang.Integer).intValue, CStr(map.get(key)))
        Loop
        Return dictionary1
    End Function

    Private Sub P6DBConnect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterToParent()
        cb_sqltype.SelectedIndex = 0
        ' The collapsed height is the connection panel plus 20 pixels of margin.
        Dim projectHeight = SplitContainer1.Panel1.Height + 20
        fullHeight = Height
        SplitContainer1.Panel2Collapsed = True
        Height = projectHeight
    End Sub

    Private Sub cb_sqltype_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_sqltype.SelectedIndexChanged
        Select Case cb_sqltype.SelectedItem.ToString()
            Case "MS SQL"
                lb_db.Text = "Database"
            Case "ORACLE"
                lb_db.Text = "SID"
        End Select
    End Sub
    'pjGrid search
    Private Sub tb_search_TextChanged(sender As Object, e As EventArgs) Handles tb_search.TextChanged
        If String.IsNullOrEmpty(tb_search.Text) Then
            For index As Integer = 0 To dgw_projects.RowCount - 1
                dgw_projects.Rows(index).Visible = True
            Next
        Else
            For index As Integer = 0 To dgw_projects.RowCount - 1
                Try
                    ' Matching is case-sensitive, and selected rows are never hidden. The empty
                    ' Catch skips rows whose cell value is null.
                    If dgw_projects.Rows(index).Cells(1).Value.ToString().Contains(tb_search.Text) Then
                        dgw_projects.Rows(index).Visible = True
                    ElseIf dgw_projects.Rows(index).Selected = False Then
                        dgw_projects.Rows(index).Visible = False
                    End If
                Catch
                End Try
            Next
        End If
    End Sub
    'Select Project
    Private Sub bt_Select_Click(sender As Object, e As EventArgs) Handles bt_Select.Click
        ReadSelectedProject()
        ' The dialog stays open when the read failed, so the user can pick again.
        If pj IsNot Nothing Then
            Me.Close()
        End If
    End Sub
    'Read selected project
    Private Sub ReadSelectedProject()
        Try
            If dgw_projects.SelectedRows IsNot Nothing Then
                ' The id comes from the hidden column of the first selected row. Any failure here,
                ' including having no reader yet, is reported by the Catch below.
                PMDBreader.setProjectID(CInt(dgw_projects.SelectedRows(0).Cells(0).Value))
                pj = PMDBreader.read
            End If
        Catch ex As Exception
            MsgBox($"Project read failed,  {ex.Message}")
        End Try

    End Sub

End Class
