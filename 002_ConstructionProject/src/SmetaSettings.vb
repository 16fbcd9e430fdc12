''' <summary>
''' Keeps the estimate-loading options in two layers: public fields that the rest of the program
''' reads, and underscore-prefixed properties that read and write the same options as string items
''' in SM.settingsStoreManager. LoadSettings is the bridge between them. It copies each stored value
''' into its field and substitutes a default where the store returns nothing. Until LoadSettings
''' runs, the fields hold the initializer defaults below. Writing through a property updates only
''' the store, so a changed option reaches the fields only after the next LoadSettings call.
''' </summary>
Friend Class SmetaSettings
    ''' <summary>
    ''' Multiplier derived in LoadSettings from SM.minDuration as a percentage; the default of 1.0
    ''' means no change.
    ''' </summary>
    Friend OptimisticToExpected As Double = 1.0
    ''' <summary>
    ''' Multiplier derived in LoadSettings from SM.maxDuration, the same way as
    ''' OptimisticToExpected.
    ''' </summary>
    Friend OptimisticToPessimistic As Double = 1.0
    Friend FastLoad As Boolean = False
    Friend cfWorkVolMeasure As New CFSetting("")
    Friend replaceSymbol As String = "_"
    Friend optimizeMeasure As Boolean = False
    Friend resRepetition As String = "Notify"
    Friend negativeVolums As String = "Notify"
    Friend silentMode As Boolean = False
    Friend resLoadMode As String = "NotLoad"
    Friend assignWorkVolumResource As Boolean = False
    Friend createOthersNorm As Boolean = True
    Friend createUnaccountedNorm As Boolean = True
    Friend separateDrivers As Boolean = True
    Friend resourceModeOn As Boolean = False
    Friend createCurrentPrice As Boolean = False
    ''' <summary>
    ''' Not read or written by LoadSettings or by any property, so it keeps this initializer value.
    ''' </summary>
    Friend maxCorrectionPercentage As Single = 0.05


    ''' <summary>
    ''' Unlike the other options, this property has no backing field and reads the store on every
    ''' access.
    ''' </summary>
    Friend Property LoadSource As LoadSources
        Get
            Dim source As LoadSources
            Dim str As String = SM.settingsStoreManager.GetItem("LoadSources")
            ' An empty item or a stored 0 means no explicit choice, so the source is inferred from
            ' the estimate file path; a non-numeric item makes CDbl throw.
            If String.IsNullOrEmpty(str) OrElse CDbl(str) = 0 Then
                ' EndsWith here is case-sensitive, so "a.xml" selects FileUA_STSxml while "a.XML"
                ' falls to FileARPS110.
                If SM.SmetaFilePath.EndsWith(".xml") Then
                    source = LoadSources.FileUA_STSxml
                Else
                    source = LoadSources.FileARPS110
                End If
            Else
                source = CType(CInt(str), LoadSources)
            End If

            Return source
        End Get
        Set
            ' Persists the enum's integer value as text, for example "1" for DBARPS110Plus, which
            ' the getter converts back with CInt.
            SM.settingsStoreManager.SetItem("LoadSources", CStr(CType(Value, Integer)))
        End Set
    End Property

    ''' <summary>
    ''' The getter builds a fresh CFSetting and passes its Name and Id to FillSettingValue under
    ''' this key; the setter stores only Name.
    ''' </summary>
    Friend Property _cfWorkVolMeasure As CFSetting
        Get
            Dim cfWorkVolMeasure As New CFSetting("")
            SM.settingsStoreManager.FillSettingValue("cfWorkVolMeasure", cfWorkVolMeasure.Name, cfWorkVolMeasure.Id)
            Return cfWorkVolMeasure
        End Get
        Set
            SM.settingsStoreManager.SetItem("cfWorkVolMeasure", Value.Name)
        End Set
    End Property

    Friend Property _replaceSymbol As String
        Get
            Return SM.settingsStoreManager.GetItem("replaceSymbol")
        End Get
        Set(value As String)
            SM.settingsStoreManager.SetItem("replaceSymbol", value)
        End Set
    End Property

    Friend Property _optimizeMeasure As Boolean
        Get
            Return SM.settingsStoreManager.GetBool("optimizeMeasure", False)
        End Get
        Set(value As Boolean)
            SM.settingsStoreManager.SetItem("optimizeMeasure", value.ToString)
        End Set
    End Property

    Friend Property _resRepetition As String
        Get
            Return SM.settingsStoreManager.GetItem("resRepetition")
        End Get
        Set(value As String)
            SM.settingsStoreManager.SetItem("resRepetition", value)
        End Set
    End Property

    Friend Property _negativeVolums As String
        Get
            Return SM.settingsStoreManager.GetItem("negativeVolums")
        End Get
        Set(value As String)
            SM.settingsStoreManager.SetItem("negativeVolums", value)
        End Set
    End Property

    Friend Property _silentMode As Boolean
        Get
            Return SM.settingsStoreManager.GetBool("silentMode", False)
        End Get
        Set(value As Boolean)
            SM.settingsStoreManager.SetItem("silentMode", value.ToString)
        End Set
    End Property

    Friend Property _resLoadMode As String
        Get
            Return SM.settingsStoreManager.GetItem("resLoadMode")
        End Get
        Set(value As String)
            SM.settingsStoreManager.SetItem("resLoadMode", value)
        End Set
    End Property

    Friend Property _assignWorkVolumResource As Boolean
        Get
            Return SM.settingsStoreManager.GetBool("assignWorkVolumResource", False)
        End Get
        Set(value As Boolean)
            SM.settingsStoreManager.SetItem("assignWorkVolumResource", value.ToString)
        End Set
    End Property

    Friend Property _FastLoad As Boolean
        Get
            ' This is the only stored boolean whose default is True; LoadSettings does not read
            ' this property.
            Return SM.settingsStoreManager.GetBool("FastLoad", True)
        End Get
        Set(value As Boolean)
            SM.settingsStoreManager.SetItem("FastLoad", value.ToString)
        End Set
    End Property


    Friend Property _createOthersNorm As Boolean
        Get
            Dim createOthersNorm As Boolean
            Dim str As String = SM.settingsStoreManager.GetItem("createOthersNorm")
            ' In Visual Basic, a Nothing string compares equal to String.Empty, so a missing item
            ' also yields the default True; text other than a Boolean literal makes CBool throw.
            If str = String.Empty Then
                createOthersNorm = True
            Else
                createOthersNorm = CBool(str)
            End If

            Return createOthersNorm
        End Get
        Set(value As Boolean)
            SM.settingsStoreManager.SetItem("createOthersNorm", value.ToString)
        End Set
    End Property

    Friend Property _createUnaccountedNorm As Boolean
        Get
            Dim createUnaccountedNorm As Boolean
            Dim str As String = SM.settingsStoreManager.GetItem("createUnaccountedNorm")
            If str = String.Empty Then
                createUnaccountedNorm = True
            Else
                createUnaccountedNorm = CBool(str)
            End If

            Return createUnaccountedNorm
        End Get
        Set(value As Boolean)
            SM.settingsStoreManager.SetItem("createUnaccountedNorm", value.ToString)
        End Set
    End Property

    Friend Property _separateDrivers As Boolean
        Get
            Dim separateDrivers As Boolean
            Dim str As String = SM.settingsStoreManager.GetItem("separateDrivers")
            If str = String.Empty Then
                separateDrivers = True
            Else
                separateDrivers = CBool(str)
            End If

            Return separateDrivers
        End Get
        Set(value As Boolean)
            SM.settingsStoreManager.SetItem("separateDrivers", value.ToString)
        End Set
    End Property


    ''' <summary>
    ''' These integer values are what the LoadSource property stores and parses, so renumbering them
    ''' would change how saved settings are read.
    ''' </summary>
    Enum LoadSources
        FileARPS110 = 0
        DBARPS110Plus = 1
        FileUA_STSxml = 2
    End Enum

    Public Sub LoadSettings()

        ' FastLoad is set to True directly here, whatever the stored FastLoad item holds.
        FastLoad = True

        ' The duration settings are read as percentages; for example, a minDuration of 20 gives 20
        ' / 100 + 1 = 1.2.
        OptimisticToExpected = SM.minDuration / 100 + 1
        OptimisticToPessimistic = SM.maxDuration / 100 + 1
        cfWorkVolMeasure = _cfWorkVolMeasure
        ' No fallback is applied here, so an empty stored item replaces the "_" initializer with
        ' an empty string.
        replaceSymbol = _replaceSymbol
        optimizeMeasure = _optimizeMeasure
        resRepetition = _resRepetition
        ' An empty store item restores the same "Notify" default as the field initializer;
        ' negativeVolums and resLoadMode below follow the same pattern.
        If resRepetition = "" Then resRepetition = "Notify"
        negativeVolums = _negativeVolums
        If negativeVolums = "" Then negativeVolums = "Notify"
        silentMode = _silentMode
        resLoadMode = _resLoadMode
        If resLoadMode = "" Then resLoadMode = "NotLoad"
        assignWorkVolumResource = _assignWorkVolumResource
        ' These three getters already default to True when the item is empty, so no fallback is
        ' needed at this step.
        createOthersNorm = _createOthersNorm
        createUnaccountedNorm = _createUnaccountedNorm
        separateDrivers = _separateDrivers
    End Sub

End Class
