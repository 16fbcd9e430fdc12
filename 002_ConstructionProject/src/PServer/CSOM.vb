Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace PServer
    ''' <summary>
    ''' Enterprise resources and the RBS of the server edition at PSurl, read and created through
    ''' its PSI services. Cookies, when set, go with every call as the HTTP Cookie header. ResGroup
    ''' is the group given to resources created here.
    ''' </summary>
    Public NotInheritable Class CSOM
        Public Shared Property PSurl As String
        Public Shared Property Cookies As String
        Public Shared Property ResGroup As String

        Private Shared Function Binding() As Binding
            Dim b As BasicHttpBinding
            If PSurl.ToLower.StartsWith("https") Then
                b = New BasicHttpBinding(BasicHttpSecurityMode.Transport)
            Else
                b = New BasicHttpBinding(BasicHttpSecurityMode.TransportCredentialOnly)
            End If
            b.MaxReceivedMessageSize = DALREBEX_PS_SetUp.MAXSIZE
            b.ReaderQuotas.MaxNameTableCharCount = DALREBEX_PS_SetUp.MAXSIZE
            b.Security.Transport.ClientCredentialType = HttpClientCredentialType.Ntlm
            Return b
        End Function

        ''' <summary>Runs the call with the cookie header on the client's channel.</summary>
        Private Shared Function WithCookies(Of TChannel As Class, TResult)(client As ClientBase(Of TChannel), callService As Func(Of TResult)) As TResult
            Using New OperationContextScope(CType(client.InnerChannel, IContextChannel))
                If Not String.IsNullOrEmpty(Cookies) Then
                    Dim http As New HttpRequestMessageProperty
                    http.Headers.Add(System.Net.HttpRequestHeader.Cookie, Cookies)
                    OperationContext.Current.OutgoingMessageProperties(HttpRequestMessageProperty.Name) = http
                End If
                Return callService()
            End Using
        End Function

        ''' <summary>
        ''' The values of the RBS lookup table ("RBS" or "СДРес"), one row each: 0 its structure
        ''' key, 1 the value key that resources carry, 2 the structure key of its parent, 3 its full
        ''' name. Nothing when the server cannot be read.
        ''' </summary>
        Public Shared Function GetRBSValues_CSOM() As DataRow()
            Try
                Dim client As New SvcLookupTable.LookupTableClient(Binding(), New EndpointAddress(PSurl & DALREBEX_PS_SetUp.LOOKUPTABLE_SERVICE_PATH))
                Dim ds = WithCookies(client, Function() client.ReadLookupTables(String.Empty, False, 0))
                Dim rbsUids = ds.LookupTables.Rows.Cast(Of DataRow).Where(Function(t) {DALREBEX_PS_SetUp.RBS_En, DALREBEX_PS_SetUp.RBS_Ru}.Contains(CStr(t("LT_NAME")))).Select(Function(t) t("LT_UID")).ToList()
                Dim result As New DataTable("RBS")
                result.Columns.Add("Id", GetType(String))
                result.Columns.Add("ValueId", GetType(String))
                result.Columns.Add("ParentId", GetType(String))
                result.Columns.Add("FullValue", GetType(String))
                For Each v In ds.LookupTableTrees.Rows.Cast(Of DataRow).Where(Function(r) rbsUids.Contains(r("LT_UID")))
                    result.Rows.Add(v("LT_STRUCT_UID").ToString(), v("LT_STRUCT_UID").ToString(), v("LT_PARENT_STRUCT_UID").ToString(), v("LT_VALUE_FULL").ToString())
                Next
                Return result.Select()
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        ''' <summary>Enterprise material resources (RES_TYPE 1); see GetEnterpriseResources.</summary>
        Public Shared Function GetEnterpriseResourcesMT() As DataTable
            Return GetEnterpriseResources(True)
        End Function

        ''' <summary>Enterprise work resources (the subcontractors); see GetEnterpriseResources.</summary>
        Public Shared Function GetEnterpriseResourcesSC() As DataTable
            Return GetEnterpriseResources(False)
        End Function

        ''' <summary>
        ''' One row a resource: RscID, RscName, RscIsGeneric, Measure (material label) and
        ''' RBSvalueUID (its RBS value key, empty without one). Nothing when the server cannot be read.
        ''' </summary>
        Private Shared Function GetEnterpriseResources(material As Boolean) As DataTable
            Try
                Dim client As New SvcResource.ResourceClient(Binding(), New EndpointAddress(PSurl & DALREBEX_PS_SetUp.RESOURCES_SERVICE_PATH))
                Dim ds = WithCookies(client, Function() client.ReadResources(String.Empty, False))
                Dim rbsField = ds.ResourceCustomFields.Rows.Cast(Of DataRow).Where(Function(f) {DALREBEX_PS_SetUp.RBS_En, DALREBEX_PS_SetUp.RBS_Ru}.Contains(f("MD_PROP_NAME").ToString())).ToList()
                Dim result As New DataTable("Resources")
                result.Columns.Add("RscID", GetType(String))
                result.Columns.Add("RscName", GetType(String))
                result.Columns.Add("RscIsGeneric", GetType(Boolean))
                result.Columns.Add("Measure", GetType(String))
                result.Columns.Add("RBSvalueUID", GetType(String))
                For Each r In ds.Resources.Rows.Cast(Of DataRow).Where(Function(x) (CInt(x("RES_TYPE")) = 1) = material)
                    Dim rbs = rbsField.FirstOrDefault(Function(f) f("RES_UID").Equals(r("RES_UID")) AndAlso Not f.IsNull("CODE_VALUE"))
                    result.Rows.Add(r("RES_UID").ToString(), r("RES_NAME").ToString(), Not r.IsNull("RES_IS_GENERIC") AndAlso CBool(r("RES_IS_GENERIC")),
                                    r("RES_MATERIAL_LABEL").ToString(), If(rbs Is Nothing, String.Empty, rbs("CODE_VALUE").ToString()))
                Next
                Return result
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        ''' <summary>Creates a work resource; 1 when one of the name exists, 2 when creation fails, 0 when created.</summary>
        Public Shared Function AddResToEnterpriseCSOM(name As String, rbsValueUid As String) As Integer
            Return AddResource(name, rbsValueUid, Nothing)
        End Function

        ''' <summary>Creates a material resource with its measure; 1 when one of the name exists, 2 when creation fails, 0 when created.</summary>
        Public Shared Function AddMTResToEnterpriseCSOM(name As String, rbsValueUid As String, measure As String) As Integer
            Return AddResource(name, rbsValueUid, measure)
        End Function

        Private Shared Function AddResource(name As String, rbsValueUid As String, measure As String) As Integer
            Try
                Dim existing = If(measure Is Nothing, GetEnterpriseResourcesSC(), GetEnterpriseResourcesMT())
                If existing Is Nothing Then Return 2
                If existing.AsEnumerable().Any(Function(r) String.Equals(CStr(r("RscName")), name, StringComparison.CurrentCultureIgnoreCase)) Then Return 1
                Dim client As New SvcResource.ResourceClient(Binding(), New EndpointAddress(PSurl & DALREBEX_PS_SetUp.RESOURCES_SERVICE_PATH))
                Dim ds As New SvcResource.ResourceDataSet
                Dim row = ds.Resources.NewRow()
                Dim resUid = Guid.NewGuid()
                row("RES_UID") = resUid
                row("RES_NAME") = name
                row("RES_TYPE") = If(measure Is Nothing, 2, 1)
                If measure IsNot Nothing Then row("RES_MATERIAL_LABEL") = measure
                If Not String.IsNullOrEmpty(ResGroup) AndAlso ds.Resources.Columns.Contains("RES_GROUP") Then row("RES_GROUP") = ResGroup
                ds.Resources.Rows.Add(row)
                If Not String.IsNullOrEmpty(rbsValueUid) Then
                    Dim cf = ds.ResourceCustomFields.NewRow()
                    cf("CUSTOM_FIELD_UID") = Guid.NewGuid()
                    cf("RES_UID") = resUid
                    cf("MD_PROP_NAME") = DALREBEX_PS_SetUp.RBS_En
                    cf("CODE_VALUE") = New Guid(rbsValueUid)
                    ds.ResourceCustomFields.Rows.Add(cf)
                End If
                WithCookies(client, Function() client.CreateResources(ds, False, True))
                Return 0
            Catch ex As Exception
                Return 2
            End Try
        End Function
    End Class
End Namespace
