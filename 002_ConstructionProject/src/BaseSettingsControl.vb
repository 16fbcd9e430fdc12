Public Class BaseSettingsControl

    Public Delegate Sub DelegateShowControl(ByVal name As String)
    Public ShowControl As DelegateShowControl
    Private _isSettingsLoaded As Boolean

    Public Property IsSettingsLoaded() As Boolean
        Get
            Return Me._isSettingsLoaded
        End Get
        Set(ByVal value As Boolean)
            Me._isSettingsLoaded = value
        End Set
    End Property

    'Settings never should run any function, so by default run the version that does nothing. We should use these instead of creating custom LoadSettings in derived classes
    Overridable Sub LoadSettings()

    End Sub

    ''' <summary>
    ''' Empty by default, so panels without settings need no override.
    ''' </summary>
    Overridable Sub SaveSettings()

    End Sub

    ''' <summary>
    ''' Checks custom field name from passed textbox and shows control in case it is missing
    ''' </summary>
    ''' <param name="cfBox">Textbox with CF name</param>
    ''' <param name="fType">Field type</param>
    ''' <remarks></remarks>
    Public Sub CFCheck(ByVal cfBox As TextBox, Optional ByVal fType As Microsoft.Office.Interop.MSProject.PjFieldType = Microsoft.Office.Interop.MSProject.PjFieldType.pjTask)
        Dim cfName = cfBox.Text
        If Not cfName = String.Empty Then
            Try
                ' The returned constant is discarded; the call serves only to throw on an unknown
                ' field name.
                PPInterop.application.FieldNameToFieldConstant(cfName, fType)
            Catch ex As Exception
                Dim parCtrl As Control = cfBox.Parent
                ' Only one level above the textbox is walked. A textbox inside a group box is
                ' resolved to its panel, but deeper nesting reports the grandparent's name
                ' instead.
                If Not TypeOf parCtrl Is BaseSettingsControl Then
                    parCtrl = parCtrl.Parent
                End If
                ' ShowControl has to be assigned before any check can fail. The panel is brought
                ' forward before the exception leaves, so the user lands on the faulty entry.
                ShowControl(parCtrl.Name)
                Throw New FieldCheckException(String.Format(My.Resources.messages.invalidFieldName, cfName))
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Check if value in specified textbox is actually number
    ''' </summary>
    ''' <param name="cfBox">Textbox with numeric value</param>
    ''' <param name="fieldName">Name to be placed into exception message</param>
    ''' <remarks></remarks>
    Public Sub NumericCheck(ByVal cfBox As TextBox, ByVal fieldName As String)
        ' An empty box passes; only non-empty text that IsNumeric rejects fails.
        If Not cfBox.Text = String.Empty AndAlso Not IsNumeric(cfBox.Text) Then
            Dim parCtrl As Control = cfBox.Parent
            If Not TypeOf parCtrl Is BaseSettingsControl Then
                parCtrl = parCtrl.Parent
            End If
            ShowControl(parCtrl.Name)
            Throw New FieldCheckException(String.Format(My.Resources.messages.Settings_SaveInt, fieldName))
        End If
    End Sub

End Class

''' <summary>
''' A separate type lets callers catch validation failures apart from other exceptions.
''' </summary>
Public Class FieldCheckException
    Inherits Exception

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

End Class
