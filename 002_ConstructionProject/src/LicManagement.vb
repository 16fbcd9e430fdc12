' Lets a signed-in user see their licensed computers and either request a free trial or order a
' paid licence for one computer. The constructor fills the period and type combo boxes and binds
' the grid to the user's computers. Changing either combo recalculates the price through a
' web-service call in GetTotal and previews the new expiry date. Purchase then sends a proforma
' request carrying that total and date. Every service call opens its own short-lived client, and
' expiry years after 2040 are shown as "unlimited" throughout.
Imports ConstructionProject.MainModule
Public Class LicManagement
    ''' <summary>
    ''' The numeric values are sent to the service as the licence type. The form offers only STD (0)
    ''' and PRO (1).
    ''' </summary>
    Private Enum LicType
        [EDU] = -1
        [STD] = 0
        [PRO] = 1
    End Enum
    ''' <summary>
    ''' Each value is the term in months, except Unlimited, whose 40 is a marker that GetTotal
    ''' recognises rather than a real month count.
    ''' </summary>
    Private Enum LicPeriod
        [One] = 1
        [Three] = 3
        [Six] = 6
        [Year] = 12
        [TwoYears] = 24
        [Unlimited] = 40
    End Enum

    Private Property userInfo As wsUL.UsrCrd
    Private userComps() As wsUL.UsrComp
    Private Property curComp As wsUL.UsrComp
    ''' <summary>
    ''' Bold and regular copies of the grid's default cell font, used to highlight the current
    ''' computer's row and to reset other rows.
    ''' </summary>
    Private curCompfont, default_Font As Drawing.Font
    ''' <summary>
    ''' Last price computed by the combo handler; Purchase sends this value, so it must be
    ''' recalculated before buying.
    ''' </summary>
    Private Total As Double
    Private TotalCurrency As String
    ''' <summary>
    ''' Expiry date previewed by the combo handler and later sent with the proforma request.
    ''' </summary>
    Private Property _newExpDate As Date
    Private LicencePricePerMonth As Double = 60
    Private LicencePricePerYear As Double = 60

    Public Sub New(uInfo As wsUL.UsrCrd, uComp() As wsUL.UsrComp, _curComp As wsUL.UsrComp)
        ' When no user info is passed, InitializeComponent is never called and the form stays
        ' empty.
        If uInfo Is Nothing Then
        Else
            InitializeComponent()
            userInfo = uInfo
            userComps = uComp
            ' The currency follows the interface language: English gives USD, anything else UAH.
            TotalCurrency = IIf(ReservedFields.CISlocal = "EN", "USD", "UAH")
            curCompfont = New Font(DGView1_Main.DefaultCellStyle.Font.FontFamily, DGView1_Main.DefaultCellStyle.Font.Size, FontStyle.Bold)
            default_Font = New Font(DGView1_Main.DefaultCellStyle.Font.FontFamily, DGView1_Main.DefaultCellStyle.Font.Size, FontStyle.Regular)


            If _curComp IsNot Nothing Then
                lb_compID.Text = _curComp.PCID
                ' The service supplies the expiry as yyyy-MM-dd; a different format throws here
                ' and aborts construction.
                Dim ExpD As Date = Date.ParseExact(_curComp.EXPDate, "yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)
                ' An expiry after 2040 is treated as unlimited, so buying is switched off for that
                ' computer.
                If ExpD.Year > 2040 Then
                    lb_ExpDate.Text = My.Resources.strings.CPUL_LicPeriod_UNLIMITED
                    cb_LicPeriod.Enabled = False
                    bt_Purchase.Enabled = False
                    lb_TotalUSD.Text = My.Resources.strings.CPUL_LicUnlimitedAquired
                Else
                    lb_ExpDate.Text = _curComp.EXPDate
                End If


                curComp = _curComp
            Else
                lb_compID.Text = SM.ComputerID
                lb_ExpDate.Text = Today.ToString("yyyy-MM-dd")
            End If


            ' All six periods have names, so all are added, in enum order from one month to
            ' unlimited.
            For Each val As Object In [Enum].GetValues(GetType(LicPeriod))
                Dim curval As String = GetLicPeriod_LocName(val)
                If Not String.IsNullOrEmpty(curval) Then cb_LicPeriod.Items.Add(curval)
            Next
            ' Selecting index 0 fires the period handler and so a price request; cb_LicType has no
            ' items yet, so its Text is empty on that first call.
            cb_LicPeriod.SelectedIndex = 0

            ' The order of adding matters: Purchase passes SelectedIndex as the licence type, so
            ' index 0 must stay STD and index 1 must stay PRO.
            cb_LicType.Items.Add(LicType.STD)
            cb_LicType.Items.Add(LicType.PRO)
            cb_LicType.SelectedItem = cb_LicType.Items(0)

            DGView1_Main.DataSource = userComps

            DGView1_Main.Refresh()
            DGView1_Main.ClearSelection()

            ' The trial button is shown only when the service reports 0 for this user and
            ' computer.
            bt_TryFree.Visible = (IsFreeLicRequestAvailable(uInfo.UID, lb_compID.Text))
        End If
    End Sub

    Private Shared Function IsFreeLicRequestAvailable(userid As Integer, compPCID As String) As Boolean
        Dim nn As Integer
        Using ws As New wsUL.CPULPortTypeClient(ActivationStore.HttpsBinding, ActivationStore.wsULendpoint)
            nn = ws.check_if_free_requested(userid, compPCID)
        End Using
        Return nn = 0
    End Function

    ''' <summary>
    ''' Column 3 holds the expiry and column 1 the computer id; a value that cannot be read as a
    ''' date is ignored by the empty Catch.
    ''' </summary>
    Private Sub DGView1_MainRowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DGView1_Main.RowsAdded
        Try
            Dim EXpDate As Date? = UserScr.getdate(DGView1_Main.Rows(e.RowIndex).Cells(3).Value)
            If EXpDate.HasValue Then
                If EXpDate.Value.Year > 2040 Then
                    DGView1_Main.Rows(e.RowIndex).Cells(3).Value = My.Resources.strings.CPUL_LicPeriod_UNLIMITED
                End If
            End If
        Catch ex As Exception

        End Try
        ' The row whose id equals the current computer's is drawn bold maroon, including when
        ' selected; every other row gets default colours.
        If curComp IsNot Nothing Then
            If DGView1_Main.Rows(e.RowIndex).Cells(1).Value = curComp.PCID Then
                DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.BackColor = System.Drawing.SystemColors.ControlLightLight
                DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Maroon
                DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.Font = curCompfont
                DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.SelectionForeColor = Color.Maroon
                DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.ControlLightLight
            Else
                DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.BackColor = Control.DefaultBackColor
                DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Control.DefaultForeColor
                DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.Font = default_Font
                DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.SelectionForeColor = Control.DefaultForeColor
                DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Control.DefaultBackColor
            End If
        Else
            DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.BackColor = Control.DefaultBackColor
            DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Control.DefaultForeColor
            DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.Font = default_Font
            DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.SelectionForeColor = Control.DefaultForeColor
            DGView1_Main.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Control.DefaultBackColor
        End If

    End Sub
    ''' <summary>
    ''' Maps a period to its localized combo text; an unknown value gives an empty string, which the
    ''' constructor skips.
    ''' </summary>
    Private Shared Function GetLicPeriod_LocName(value As LicPeriod) As String
        Dim Out As String
        Select Case value
            Case LicPeriod.One
                Out = My.Resources.strings.CPUL_LicPeriod_1_month
            Case LicPeriod.Three
                Out = My.Resources.strings.CPUL_LicPeriod_3_months
            Case LicPeriod.Six
                Out = My.Resources.strings.CPUL_LicPeriod_6_months
            Case LicPeriod.Year
                Out = My.Resources.strings.CPUL_LicPeriod_Year
            Case LicPeriod.TwoYears
                Out = My.Resources.strings.CPUL_LicPeriod_TwoYears
            Case LicPeriod.Unlimited
                Out = My.Resources.strings.CPUL_LicPeriod_UNLIMITED
            Case Else
                Out = String.Empty
        End Select
        Return Out
    End Function
    ''' <summary>
    ''' Reverse of GetLicPeriod_LocName by exact text match; text that matches nothing returns 0.
    ''' </summary>
    Private Shared Function GetLicPeriodNumber_FromLocName(value As String) As Integer
        Dim Out As Integer
        Select Case value
            Case My.Resources.strings.CPUL_LicPeriod_1_month
                Out = LicPeriod.One
            Case My.Resources.strings.CPUL_LicPeriod_3_months
                Out = LicPeriod.Three
            Case My.Resources.strings.CPUL_LicPeriod_6_months
                Out = LicPeriod.Six
            Case My.Resources.strings.CPUL_LicPeriod_Year
                Out = LicPeriod.Year
            Case My.Resources.strings.CPUL_LicPeriod_TwoYears
                Out = LicPeriod.TwoYears
            Case My.Resources.strings.CPUL_LicPeriod_UNLIMITED
                Out = LicPeriod.Unlimited
        End Select
        Return Out
    End Function

    ''' <summary>
    ''' Handles both combos, so changing either the period or the type re-prices and re-previews the
    ''' expiry.
    ''' </summary>
    Private Sub cb_LicPeriod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_LicPeriod.SelectedIndexChanged, cb_LicType.SelectedIndexChanged
        bt_Purchase.Enabled = True
        Dim Existing_expiryDate As Date?
        If curComp IsNot Nothing Then
            Existing_expiryDate = UserScr.getdate(curComp.EXPDate)
        Else
            ' A computer with no current record starts three days from today.
            Existing_expiryDate = UserScr.getdate(Today.AddDays(3).ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture))
        End If
        If Existing_expiryDate.HasValue Then
            _newExpDate = Existing_expiryDate
            ' An expired licence starts again from today plus three days instead of from its old
            ' date, e.g. three months bought on an expired key ends today + 3 days + 3 months.
            If Existing_expiryDate < Today Then
                _newExpDate = Today.AddDays(3)
            End If
            bt_Purchase.Enabled = True
            bt_Purchase.Text = My.Resources.strings.CPUL_LicBuy
            Select Case cb_LicPeriod.SelectedItem

                Case My.Resources.strings.CPUL_LicPeriod_1_month
                    Total = GetTotal("Construction Project", cb_LicType.Text, 1)
                    _newExpDate = _newExpDate.AddMonths(2)
                Case My.Resources.strings.CPUL_LicPeriod_3_months
                    Total = GetTotal("Construction Project", cb_LicType.Text, 3)
                    _newExpDate = _newExpDate.AddMonths(3)
                Case My.Resources.strings.CPUL_LicPeriod_6_months
                    Total = GetTotal("Construction Project", cb_LicType.Text, 6)
                    _newExpDate = _newExpDate.AddMonths(6)
                Case My.Resources.strings.CPUL_LicPeriod_Year
                    Total = GetTotal("Construction Project", cb_LicType.Text, 12)
                    _newExpDate = _newExpDate.AddYears(1)
                Case My.Resources.strings.CPUL_LicPeriod_TwoYears
                    Total = GetTotal("Construction Project", cb_LicType.Text, 24)
                    _newExpDate = _newExpDate.AddYears(2)
                Case My.Resources.strings.CPUL_LicPeriod_UNLIMITED
                    Total = GetTotal("Construction Project", cb_LicType.Text, 40)
                    ' Twenty-five years takes the expiry beyond 2040, so the TextChanged handler
                    ' shows it as unlimited.
                    _newExpDate = _newExpDate.AddYears(25)
                Case Else
                    Total = GetTotal("Construction Project", cb_LicType.Text, 1)
            End Select
            ' A zero price shows a special "nothing to pay" text instead of an amount.
            If Total = 0 Then
                lb_TotalUSD.Text = My.Resources.strings.CPUL_LicTotalZEROpay
            Else
                ' Example: 1234.5 in English shows as "1,234.50 USD".
                lb_TotalUSD.Text = $"{Format(Total, "###,##0.00")} {TotalCurrency}"
            End If
            lb_ExpDate.Text = _newExpDate.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)
        End If
    End Sub

    ''' <summary>
    ''' Returns -1 when the call fails, after telling the user there is a connectivity problem.
    ''' </summary>
    Private Shared Function GetTotal(Prod As String, Ver As String, TermInMonth As Integer) As Double
        Dim Total As Double = -1   'default error value
        Try
            Using ws As New wsUL.CPULPortTypeClient(ActivationStore.HttpsBinding, ActivationStore.wsULendpoint)
                Dim price As Double
                Dim _units As String = "month"
                ' Unit choice: 40 means unlimited, 12 to 24 months means yearly pricing, anything
                ' else monthly.
                If TermInMonth = 40 Then
                    _units = "unlimited"
                ElseIf TermInMonth <= 24 AndAlso TermInMonth >= 12 Then
                    _units = "year"
                End If
                Dim TotalCurrency As String = IIf(ReservedFields.CISlocal = "EN", "USD", "UAH")
                price = ws.get_prices(Prod, Ver, _units, TotalCurrency)
                Select Case _units
                    Case "month"
                        ' Example: 3 months at a monthly price of 60 gives 180.
                        Total = TermInMonth * price
                    Case "year"
                        ' Example: 24 months at a yearly price p gives p × 24 / 12 = 2p.
                        Total = price * TermInMonth / 12
                    Case "unlimited"
                        ' The unlimited price is a flat amount, not scaled by the term.
                        Total = price
                End Select
            End Using
        Catch
            MsgBox(My.Resources.messages.CPUL_ConnectivityProblem, MsgBoxStyle.Exclamation)
        End Try
        Return Total
    End Function

    Private Sub bt_Purchase_Click(sender As Object, e As EventArgs) Handles bt_Purchase.Click
        Try
            ' Converts the shown period text back into its month number; unlimited gives 40.
            Dim periodMonths As Integer = GetLicPeriodNumber_FromLocName(cb_LicPeriod.SelectedItem)
            ' Example: a PRO licence for user 42 over 12 months gives "CPPRO42-12", since the
            ' boxed enum prints its name.
            Dim TranCode As String = $"CP{cb_LicType.SelectedItem}{userInfo.UID}-{periodMonths}"
            ' The selected index is passed as the licence type, relying on STD and PRO being added
            ' in that order.
            Dim prfID As Integer = SendProforma(userInfo.UID, lb_compID.Text, cb_LicType.SelectedIndex, periodMonths, _newExpDate, Total, TranCode)
            ' SendProforma returns 0 on failure, so nothing below runs then and the button stays
            ' enabled.
            If prfID > 0 Then
                ' The proforma number is copied to the clipboard so the user can quote it.
                Clipboard.SetText(prfID.ToString)
                MsgBox(String.Format(My.Resources.messages.CPUL_LicProformaRequestSent, prfID), MsgBoxStyle.Information, My.Resources.strings.CPUL_bt_ManageLic)
                ' Stores the user id for the add-in under the current user's registry hive.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "UID", userInfo.UID)
                bt_Purchase.Enabled = False
            End If
        Catch
        End Try
    End Sub

    Private Sub bt_TryFree_Click(sender As Object, e As EventArgs) Handles bt_TryFree.Click
        Try
            Using ws As New wsUL.CPULPortTypeClient(ActivationStore.HttpsBinding, ActivationStore.wsULendpoint)
                ' Requests a trial that ends 33 days from today for the shown computer.
                ws.request_free(userInfo.UID, lb_compID.Text, Today.AddDays(33).ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture))
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "UID", userInfo.UID)
                bt_TryFree.Text = My.Resources.DALREBEXLoc_messages.wsUL_FreeRequest_Thanks
                ' Both buttons are disabled after a successful request; any failure is swallowed
                ' and leaves them as they were.
                bt_TryFree.Enabled = False
                bt_Purchase.Enabled = False
            End Using
        Catch
        End Try
    End Sub

    Private Shared Function LicBuy(UserID As Integer, CompID As String, LicType As LicType, ExpDate As Date, total As Double) As Boolean
        Try
            Using ws As New wsUL.CPULPortTypeClient(ActivationStore.HttpsBinding, ActivationStore.wsULendpoint)
                ' Creates a transaction on the service; a positive id opens the payment page in
                ' the default browser.
                Dim trID As Integer = ws.tr_create(UserID, CompID, ExpDate.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture), (LicType), total)
                If trID > 0 Then
                    System.Diagnostics.Process.Start($"https://licensing.example/ws/upc/CPUL.php?id={trID}")
                End If
            End Using
        Catch ex As Exception
            MsgBox(My.Resources.messages.CPUL_ConnectivityProblem, MsgBoxStyle.Exclamation)
        End Try
    End Function
    ''' <summary>
    ''' Returns the proforma id from the service, or 0 when the call throws.
    ''' </summary>
    Private Function SendProforma(UserID As Integer, CompID As String, LicType As LicType, LicPeriod As LicPeriod, ExpDate As Date, Total As Double, TranCode As String) As Integer
        Dim trID As Integer = 0
        Try
            Using ws As New wsUL.CPULPortTypeClient(ActivationStore.HttpsBinding, ActivationStore.wsULendpoint)
                ' Sends the months number together with its localized name, the form's currency,
                ' and the request time as yyyy-MM-dd HH:mm.
                trID = ws.prf_request(UserID, CompID, LicPeriod, GetLicPeriod_LocName(LicPeriod), Total, TotalCurrency, ExpDate.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture), (LicType), Now.ToString("yyyy-MM-dd HH:mm", System.Globalization.CultureInfo.InvariantCulture), TranCode)
            End Using
        Catch ex As Exception
            MsgBox(My.Resources.messages.CPUL_ConnectivityProblem, MsgBoxStyle.Exclamation)
        End Try
        Return trID
    End Function

    Private Sub bt_Cancel_Click(sender As Object, e As EventArgs) Handles bt_Cancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fires whenever the label text changes; a parsed date after 2040 becomes the unlimited text,
    ''' which does not parse as a date, so the second change stops there.
    ''' </summary>
    Private Sub lb_ExpDate_Click(sender As Object, e As EventArgs) Handles lb_ExpDate.TextChanged
        Dim ExD As Date
        ' TryParse uses the current culture, so the label's yyyy-MM-dd text must be readable in
        ' that culture.
        If Date.TryParse(lb_ExpDate.Text, ExD) AndAlso ExD.Year > 2040 Then
            lb_ExpDate.Text = My.Resources.strings.CPUL_LicPeriod_UNLIMITED
        End If
    End Sub
End Class
