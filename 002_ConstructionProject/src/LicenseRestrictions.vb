' Enforces licence limits on the active MS Project project, mostly for the EDU licence, by
' counting tasks, resources, subprojects and material assignments and showing a formatted warning
' when a limit is hit. The licence type is read once from Activation.License into the shared
' currentLic and reused by later licence checks until that field is emptied. The CheckRestrictions
' functions are entry points that chain the smaller limit properties and stop at the first one
' that trips. Most checks return True when a limit is hit; CheckRestrictionsPRO and
' IsMaterialAssigment instead return True when the action is allowed.
Imports System.Windows.Forms
Imports Microsoft.Office.Interop.MSProject

Class LicenseRestrictions
    ''' <summary>
    ''' Cached licence type name, compared against EnumLicenseType member names; empty means not yet
    ''' read, and each check fills it on first use.
    ''' </summary>
    Public Shared currentLic As String = String.Empty

#Region "lock for lic"

''' <summary>
''' Проверка ограничений лицензии
''' </summary>
    Friend Shared Function CheckRestrictionsRBM(Optional showMesssage As Boolean = True) As Boolean
        ' With no open project there is nothing to measure, and the check returns True, the same
        ' value as a tripped limit.
        If PPInterop.application.ActiveProject Is Nothing Then Return True

        If String.IsNullOrEmpty(currentLic) Then currentLic = Activation.License

        ' Only EDU is limited here; the checks run in this order and short-circuit, so a 250-task
        ' project shows only the task-count message and the master-project and resource checks
        ' never run.
        If currentLic = EnumLicenseType.EDU.ToString Then
            If TaskLimitExceeded(showMesssage) Then Return True
            If RightUseMasterProject(showMesssage) Then Return True

            If ResourcesLimitExceeded(showMesssage) Then Return True

        End If

        Return False
    End Function

    ''' <summary>
    ''' Lighter form of CheckRestrictionsRBM: only the EDU task-count limit applies, and isReport =
    ''' True skips even that once a project is open.
    ''' </summary>
    Friend Shared Function CheckRestrictionsOF(Optional showMesssage As Boolean = True, Optional isReport As Boolean = False) As Boolean
        If PPInterop.application.ActiveProject Is Nothing Then Return True

        If String.IsNullOrEmpty(currentLic) Then currentLic = Activation.License

        If currentLic = EnumLicenseType.EDU.ToString AndAlso Not isReport Then
            If TaskLimitExceeded(showMesssage) Then Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Reverse sense of the other entry points: True means the PRO licence is present, while any
    ''' other licence gets False and, if requested, a message naming the PRO requirement; no open
    ''' project still yields True.
    ''' </summary>
    Friend Shared Function CheckRestrictionsPRO(Optional showMesssage As Boolean = True) As Boolean
        If PPInterop.application.ActiveProject Is Nothing Then Return True

        If String.IsNullOrEmpty(currentLic) Then currentLic = Activation.License

        'Только проверки для PRO лицензии
        If currentLic = EnumLicenseType.PRO.ToString Then
            Return True
        Else
            If showMesssage Then MessageBox.Show(String.Format(My.Resources.messages.LicenseRestriction, My.Resources.messages.LicLim_PRO), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        Return False
    End Function

    ''' <summary>
    ''' Tallies every resource by the kind ResourceBudget.ResProperties.GetKind reports, with
    ''' unlisted kinds counted only in resAll; every limit is then tested, not just the first, so
    ''' the warning lists each exceeded limit.
    ''' </summary>
    Friend Shared Function ResourcesLimitExceeded(Optional showMesssage As Boolean = True) As Boolean
        Dim result As Boolean = False
        If String.IsNullOrEmpty(currentLic) Then currentLic = Activation.License

        'Только проверки для EDU лицензии
        If currentLic = EnumLicenseType.EDU.ToString Then
            Dim resAll As Integer = 0
            Dim resVolume As Integer = 0
            Dim resMat As Integer = 0
            Dim resMatEquip As Integer = 0
            Dim resPayItems As Integer = 0
            Dim resPayment As Integer = 0
            Dim resLimits As Integer = 0
            Dim resTeams As Integer = 0

            ' Starts with a carriage return, and each exceeded limit appends its own line.
            Dim strTxtMessage As String = vbCr

            For Each resource As Resource In PPInterop.application.ActiveProject.Resources
                resAll += 1
                Select Case ResourceBudget.ResProperties.GetKind(resource)
                    Case "0.ОБЪЕМЫ"
                        resVolume += 1
                    Case "2.МАТ"
                        resMat += 1
                    Case "2.КОМПЛ"
                        resMatEquip += 1
                    Case "1.СТАТЬИ"
                        resPayItems += 1
                    Case "1.ОПЛАТА"
                        resPayment += 1
                    ' Both limit kinds share one counter, and its threshold is zero, so a single
                    ' resource of either kind trips it.
                    Case "7.ЛИМИТЫ"
                        resLimits += 1
                    Case "7.ЛИМПОСТ"
                        resLimits += 1
                    Case "5.КОМАНДЫ"
                        resTeams += 1
                End Select
            Next

            ' Thresholds are strict: 30 resources pass and 31 fail; for example, 31 resources
            ' including 2 of the team kind add two lines and make the result True.
            If resAll > 30 Then
                strTxtMessage &= My.Resources.messages.LicLim_AllResLimit & vbCr
                result = True
            End If
            If resVolume > 10 Then
                strTxtMessage &= My.Resources.messages.LicLim_VolumeResLimit & vbCr
                result = True
            End If
            If resMat > 10 Then
                strTxtMessage &= My.Resources.messages.LicLim_MatResLimit & vbCr
                result = True
            End If
            If resMatEquip > 10 Then
                strTxtMessage &= My.Resources.messages.LicLim_MatSetResLimit & vbCr
                result = True
            End If
            ' Pay item and payment kinds allow at most 3 each, so a fourth of either kind trips
            ' the limit.
            If resPayItems > 3 Then
                strTxtMessage &= My.Resources.messages.LicLim_ItemResLimit & vbCr
                result = True
            End If
            If resPayment > 3 Then
                strTxtMessage &= My.Resources.messages.LicLim_PaymentResLimit & vbCr
                result = True
            End If
            If resLimits > 0 Then
                strTxtMessage &= My.Resources.messages.LicLim_LimitResLimit & vbCr
                result = True
            End If
            If resTeams > 0 Then
                strTxtMessage &= My.Resources.messages.LicLim_TeamResLimit & vbCr
                result = True
            End If

            ' One combined message is shown only when something failed and messages were
            ' requested; non-EDU licences skip the whole block and return False.
            If result And showMesssage Then
                MessageBox.Show(String.Format(My.Resources.messages.LicenseRestriction, strTxtMessage), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' Task-count limit under the name the entry points use; it forwards to LimitLengthProject
    ''' together with the showMesssage flag.
    ''' </summary>
    Friend Shared ReadOnly Property TaskLimitExceeded(Optional showMesssage As Boolean = True) As Boolean
        Get
            Dim resultLimitResource As Boolean = LimitLengthProject(showMesssage)

            Return resultLimitResource
        End Get
    End Property

    Friend Shared ReadOnly Property RightUseMasterProject(Optional showMesssage As Boolean = True) As Boolean
        Get
            ' For EDU, any subproject blocks; for other licences the Get ends without a Return, so
            ' the property yields Boolean's default False.
            If String.IsNullOrEmpty(currentLic) Then currentLic = Activation.License

            'Только проверки для EDU лицензии
            If currentLic = EnumLicenseType.EDU.ToString Then
                If PPInterop.application.ActiveProject.Subprojects.Count > 0 Then
                    If showMesssage Then MessageBox.Show(String.Format(My.Resources.messages.LicenseRestriction, My.Resources.messages.LicLim_MasterProject), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return True
                Else
                    Return False
                End If
            End If
        End Get
    End Property

    Friend Shared ReadOnly Property LimitLengthProject(Optional showMesssage As Boolean = True) As Boolean
        Get
            If String.IsNullOrEmpty(currentLic) Then currentLic = Activation.License

            'Только проверки для EDU лицензии
            If currentLic = EnumLicenseType.EDU.ToString Then
                Dim project As Project
                project = PPInterop.application.ActiveProject
                ' The limit is strictly more than 200 tasks, so 200 passes and 201 blocks; a
                ' missing project gives False here, and non-EDU licences fall through to the
                ' default False.
                If project IsNot Nothing AndAlso project.Tasks.Count > 200 Then
                    If showMesssage Then MessageBox.Show(String.Format(My.Resources.messages.LicenseRestriction, My.Resources.messages.LicLim_LengthProject), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return True
                Else
                    Return False
                End If
            End If
        End Get
    End Property

    Friend Shared ReadOnly Property AllowWriteToAssigment(ByVal assn As Assignment, Optional showMesssage As Boolean = True) As Boolean
        Get
            Return True
        End Get
    End Property

#End Region

#Region "Проверки на материалы --------------------------------------------------------"

    ''' <summary>
    ''' Проверка назначения материала в проекте
    ''' </summary>
    Friend Shared ReadOnly Property IsMaterialAssigment(Optional showMesssage As Boolean = True) As Boolean
        Get
            ' Scans every assignment of every task whatever the licence and stops at the first
            ' material-type one, returning False after a plain message box with no title or icon.
            For Each tsk As Task In PPInterop.application.ActiveProject.Tasks
                For Each asgn As Assignment In tsk.Assignments
                    If asgn.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                        MessageBox.Show(My.Resources.messages.LicLim_MatAssns)
                        Return False
                    End If
                Next
            Next

            Return True
        End Get
    End Property

#End Region

#Region "Синхронизация проектов --------------------------------------------------------"

    Friend Shared ReadOnly Property LimitSynfenbeNia As Boolean
        Get
            If String.IsNullOrEmpty(currentLic) Then currentLic = Activation.License

            ' For EDU this always shows the restriction message and returns True; there is no
            ' showMesssage parameter to suppress it.
            If currentLic = EnumLicenseType.EDU.ToString Then
                MessageBox.Show(String.Format(My.Resources.messages.LicenseRestriction, My.Resources.messages.LicLim_SynfenbeNia), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Return True
            Else
                Return False
            End If
        End Get
    End Property

#End Region

#Region "-Открытое финансирование---------------------------------------------------------"

    Friend Shared ReadOnly Property LimitResourceOF(resCount As Integer, Optional showMesssage As Boolean = True) As Boolean
        Get
            Return False
        End Get
    End Property

    Friend Shared ReadOnly Property LimitPeriodOF(periodCount As Integer, Optional showMesssage As Boolean = True) As Boolean
        Get
            If String.IsNullOrEmpty(currentLic) Then currentLic = Activation.License

            ' Only a single period is blocked for EDU: periodCount 1 gives True, while 0 or 2 give
            ' False, as do all non-EDU licences.
            If currentLic = EnumLicenseType.EDU.ToString And periodCount = 1 Then
                If showMesssage Then MessageBox.Show(String.Format(My.Resources.messages.LicenseRestriction, My.Resources.messages.LicLim_PeriodOF), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return True
            Else
                Return False
            End If
        End Get
    End Property
#End Region
End Class
