' Writes an estimate and its rows to SQL Server by calling stored procedures in the arps schema,
' one procedure call per record. The connection is picked by the constructor and opened on demand
' by the Connected check that every write method runs first. If that check fails, the method
' silently does nothing, and AddSmeta returns 0. AddSmeta sends the header fields and returns the
' SmetaId the procedure writes to its output parameter. ClearSmetaData and the other Add methods
' take the estimate number as a string and pass one record's fields as named parameters, so each
' name here must match a parameter of the target procedure.
Imports System.Data.SqlClient
Imports UltraXLS

Namespace Smeta
    Friend Class SqlSaver
        Inherits Saver

        ''' <summary>
        ''' Set once by whichever constructor runs and never replaced afterwards; Connected opens it
        ''' on first use and nothing in this class closes it, so it stays open between calls.
        ''' </summary>
        Private _connection As SqlConnection = Nothing

        ''' <summary>
        ''' Reading this goes through Connected, so it can open the connection as a side effect; it
        ''' yields Nothing when no connection was supplied or it could not reach the Open state.
        ''' </summary>
        Public Overrides ReadOnly Property Connection As Object
            Get
                If Me.Connected Then
                    Return _connection
                Else
                    Return Nothing
                End If
            End Get
        End Property

        ''' <summary>
        ''' Every write method checks this first, so a False result turns that call into a silent
        ''' no-op instead of an error.
        ''' </summary>
        Private ReadOnly Property Connected As Boolean
            Get
                If _connection Is Nothing Then
                    Return False
                Else
                    ' Only a Closed connection is reopened; any other non-Open state, such as
                    ' Broken, simply gives False. If Open cannot reach the server it throws, and
                    ' the exception reaches the caller of whichever method asked.
                    If _connection.State = ConnectionState.Closed Then
                        _connection.Open()
                    End If
                    ' Checked again after Open: a Closed connection that opens normally ends in
                    ' Open and gives True.
                    Return _connection.State = ConnectionState.Open
                End If
            End Get
        End Property

        Public Sub New(SQLServerName As String, DBName As String)
            ' Builds the string from server and database names and turns on Windows integrated
            ' authentication, so no user name or password goes into it.
            Dim builder As New SqlConnectionStringBuilder
            builder("Server") = SQLServerName
            builder("Initial Catalog") = DBName
            builder.IntegratedSecurity = True
            _connection = New SqlConnection(builder.ConnectionString)
        End Sub
        ''' <summary>
        ''' The string is used unchanged; a wrong server or database name only shows up at the first
        ''' Open inside Connected.
        ''' </summary>
        Public Sub New(connectionString As String)
            _connection = New SqlConnection(connectionString)
        End Sub
        Public Sub New()
            ' Takes the very object held in CommonMisc.db rather than a new connection, so opening
            ' it here opens that same object for any other code holding it. If it is Nothing,
            ' every method of this instance does nothing.
            _connection = CommonMisc.db
        End Sub


        ''' <summary>
        ''' Runs arps.ClearSmetaData for the given estimate number and ignores any result; nothing
        ''' happens when the connection is not open.
        ''' </summary>
        Public Sub ClearSmetaData(SmetaNo As String)
            If Me.Connected Then
                Dim command As New SqlCommand With {
                    .Connection = _connection,
                    .CommandType = CommandType.StoredProcedure,
                    .CommandText = "arps.ClearSmetaData"
                }
                command.Parameters.AddWithValue("SmetaNo", SmetaNo)
                command.ExecuteNonQuery()
            End If
        End Sub

        Public Overrides Function AddSmeta(smeta As ARPS.DocumentID, stdId As ARPS.StdID) As Integer
            If Me.Connected Then

                ' A parameter whose value is Nothing is left out of the procedure call rather than
                ' sent as NULL, so each of these text fields is replaced with an empty string
                ' first to make sure it is always sent. The replacement is written back into smeta
                ' itself.
                If smeta.DogNo Is Nothing Then smeta.DogNo = String.Empty
                If smeta.DogName Is Nothing Then smeta.DogName = String.Empty
                If smeta.ObjAddress Is Nothing Then smeta.ObjAddress = String.Empty
                If smeta.DocName Is Nothing Then smeta.DocName = String.Empty
                If smeta.CustOrg Is Nothing Then smeta.CustOrg = String.Empty
                If smeta.Customer Is Nothing Then smeta.Customer = String.Empty
                If smeta.ContrOrg Is Nothing Then smeta.ContrOrg = String.Empty
                If smeta.Contractor Is Nothing Then smeta.Contractor = String.Empty
                If smeta.SubContrOrg Is Nothing Then smeta.SubContrOrg = String.Empty
                If smeta.SubContractor Is Nothing Then smeta.SubContractor = String.Empty
                If smeta.Autor Is Nothing Then smeta.Autor = String.Empty
                If smeta.Controler Is Nothing Then smeta.Controler = String.Empty
                If smeta.BuildCode Is Nothing Then smeta.BuildCode = String.Empty
                If smeta.BuildName Is Nothing Then smeta.BuildName = String.Empty
                If smeta.Justification Is Nothing Then smeta.Justification = String.Empty
                If smeta.NormBase Is Nothing Then smeta.NormBase = String.Empty

                Dim command As New SqlCommand With {
                    .Connection = _connection,
                    .CommandType = CommandType.StoredProcedure,
                    .CommandText = "arps.Smeta_Add"
                }
                ' With no StdID given, a default-constructed one is used so StdName, ProgName and
                ' ProgVers are still read from an object rather than from Nothing.
                If stdId Is Nothing Then
                    stdId = New ARPSScheme.StdID
                End If

                command.Parameters.AddWithValue("StdName", stdId.Name)
                command.Parameters.AddWithValue("ProgName", stdId.ProgName)
                command.Parameters.AddWithValue("ProgVers", stdId.ProgVers)

                command.Parameters.AddWithValue("DogNo", smeta.DogNo)
                command.Parameters.AddWithValue("DogName", smeta.DogName)
                command.Parameters.AddWithValue("ObjAddress", smeta.ObjAddress)
                command.Parameters.AddWithValue("No", smeta.DocNo)
                command.Parameters.AddWithValue("Name", smeta.DocName)
                command.Parameters.AddWithValue("CustOrg", smeta.CustOrg)
                command.Parameters.AddWithValue("Customer", smeta.Customer)
                command.Parameters.AddWithValue("ContrOrg", smeta.ContrOrg)
                command.Parameters.AddWithValue("Contractor", smeta.Contractor)
                command.Parameters.AddWithValue("SubContrOrg", smeta.SubContrOrg)
                command.Parameters.AddWithValue("SubContractor", smeta.SubContractor)
                command.Parameters.AddWithValue("Autor", smeta.Autor)
                command.Parameters.AddWithValue("Controler", smeta.Controler)
                command.Parameters.AddWithValue("Cost", smeta.Cost)
                command.Parameters.AddWithValue("PricePeriod", smeta.PricePeriod)
                command.Parameters.AddWithValue("Period", smeta.Period)
                command.Parameters.AddWithValue("BuildCode", smeta.BuildCode)
                command.Parameters.AddWithValue("BuildName", smeta.BuildName)
                command.Parameters.AddWithValue("Justification", smeta.Justification)
                command.Parameters.AddWithValue("NormBase", smeta.NormBase)
                ' Added with an explicit SqlDbType because an output parameter has no input value
                ' for AddWithValue to infer a type from.
                Dim outParameterSmeta = command.Parameters.Add("SmetaId", SqlDbType.Int)
                outParameterSmeta.Direction = ParameterDirection.Output
                command.ExecuteNonQuery()
                ' The procedure must set SmetaId: if it leaves it NULL, the value is DBNull and
                ' CInt throws. When the connection is not open, control skips the If block and the
                ' function returns the Integer default, 0.
                Return CInt(outParameterSmeta.Value)
            End If
        End Function

        Public Overrides Sub AddComment(SmetaNo As String, comment As ARPS.Comment)
            If Me.Connected Then
                Dim command As New SqlCommand With {
                    .Connection = _connection,
                    .CommandType = CommandType.StoredProcedure,
                    .CommandText = "arps.Comment_Add"
                }

                command.Parameters.AddWithValue("SmetaNo", SmetaNo)
                command.Parameters.AddWithValue("Line", comment.Line)
                ' The comment text is taken from the field named pe.
                command.Parameters.AddWithValue("Comment", comment.pe)
                command.ExecuteNonQuery()
            End If
        End Sub

        Public Overrides Sub AddChapter(SmetaNo As String, chapter As ARPS.Chapter)
            If Me.Connected Then
                Dim command As New SqlCommand With {
                    .Connection = _connection,
                    .CommandType = CommandType.StoredProcedure,
                    .CommandText = "arps.Chapter_Add"
                }

                command.Parameters.AddWithValue("SmetaNo", SmetaNo)
                command.Parameters.AddWithValue("Line", chapter.Line)
                ' Level and Number are sent as they are, together with Line, so any nesting of
                ' chapters is left to the procedure and its table.
                command.Parameters.AddWithValue("Level", chapter.Level)
                command.Parameters.AddWithValue("Number", chapter.Number)
                command.Parameters.AddWithValue("Name", chapter.Name)
                command.ExecuteNonQuery()
            End If
        End Sub

        Public Overrides Sub AddPosition(SmetaNo As String, position As ARPS.Position)
            If Me.Connected Then
                Dim command As New SqlCommand With {
                    .Connection = _connection,
                    .CommandType = CommandType.StoredProcedure,
                    .CommandText = "arps.Position_Add"
                }

                command.Parameters.AddWithValue("SmetaNo", SmetaNo)
                command.Parameters.AddWithValue("Line", position.Line)
                command.Parameters.AddWithValue("Number", position.Number)
                command.Parameters.AddWithValue("Code", position.Code)
                command.Parameters.AddWithValue("Measure", position.Measure)
                command.Parameters.AddWithValue("Name", position.Name)

                ' The FixedExpense parameter is fed from DirectCosts; the procedure and record
                ' names differ here, while the other nine cost and work values below use matching
                ' names.
                command.Parameters.AddWithValue("FixedExpense", position.DirectCosts)
                command.Parameters.AddWithValue("BasicSalary", position.BasicSalary)
                command.Parameters.AddWithValue("MachMechExplCost", position.MachMechExplCost)
                command.Parameters.AddWithValue("MachinistSalary", position.MachinistSalary)
                command.Parameters.AddWithValue("MaterialCost", position.MaterialCost)
                command.Parameters.AddWithValue("MaterialReturn", position.MaterialReturn)
                command.Parameters.AddWithValue("MaterialTransport", position.MaterialTransport)
                command.Parameters.AddWithValue("ContractSupervision", position.ContractSupervision)
                command.Parameters.AddWithValue("WorkerWork", position.WorkerWork)
                command.Parameters.AddWithValue("MachinistWork", position.MachinistWork)

                ' The same ten values in their WCorr form follow, in the same order, with WCorr
                ' added to each parameter name and FixedExpenseWCorr again taken from
                ' DirectCostsWCorr.
                command.Parameters.AddWithValue("FixedExpenseWCorr", position.DirectCostsWCorr)
                command.Parameters.AddWithValue("BasicSalaryWCorr", position.BasicSalaryWCorr)
                command.Parameters.AddWithValue("MachMechExplCostWCorr", position.MachMechExplCostWCorr)
                command.Parameters.AddWithValue("MachinistSalaryWCorr", position.MachinistSalaryWCorr)
                command.Parameters.AddWithValue("MaterialCostWCorr", position.MaterialCostWCorr)
                command.Parameters.AddWithValue("MaterialReturnWCorr", position.MaterialReturnWCorr)
                command.Parameters.AddWithValue("MaterialTransportWCorr", position.MaterialTransportWCorr)
                command.Parameters.AddWithValue("ContractSupervisionWCorr", position.ContractSupervisionWCorr)
                command.Parameters.AddWithValue("WorkerWorkWCorr", position.WorkerWorkWCorr)
                command.Parameters.AddWithValue("MachinistWorkWCorr", position.MachinistWorkWCorr)


                ' These trailing values, DeterminantABC through NSmeta, are passed unchanged with
                ' no defaulting, so a Nothing among them is left out of the call.
                command.Parameters.AddWithValue("DeterminantABC", position.DeterminantABC)
                command.Parameters.AddWithValue("WorkVolume", position.WorkVolume)
                command.Parameters.AddWithValue("SubNorm", position.SubNorm)
                command.Parameters.AddWithValue("NPos", position.NPos)
                command.Parameters.AddWithValue("NSmeta", position.NSmeta)
                command.ExecuteNonQuery()
            End If
        End Sub

        Public Overrides Sub AddResource(SmetaNo As String, resource As ARPS.Resource)
            If Me.Connected Then
                Dim command As New SqlCommand With {
                    .Connection = _connection,
                    .CommandType = CommandType.StoredProcedure,
                    .CommandText = "arps.Resource_Add"
                }

                ' Like the other row writers, this sends the estimate number plus the record's
                ' Line, and issues one procedure call per resource.
                command.Parameters.AddWithValue("SmetaNo", SmetaNo)
                command.Parameters.AddWithValue("Line", resource.Line)
                command.Parameters.AddWithValue("Code", resource.Code)
                command.Parameters.AddWithValue("Measure", resource.Measure)
                command.Parameters.AddWithValue("Name", resource.Name)
                ' TypeId goes through as stored on the record; this method does not check it
                ' against anything.
                command.Parameters.AddWithValue("TypeId", resource.TypeId)
                command.Parameters.AddWithValue("RatePerVolume", resource.RatePerVolume)
                command.Parameters.AddWithValue("NormPrice", resource.NormPrice)
                command.Parameters.AddWithValue("FactPrice", resource.FactPrice)
                command.Parameters.AddWithValue("RegionalPrice", resource.RegionalPrice)
                command.ExecuteNonQuery()
            End If
        End Sub

        Public Overrides Sub AddCoeff(SmetaNo As String, coeff As ARPS.Coeff)
            If Me.Connected Then
                Dim command As New SqlCommand With {
                    .Connection = _connection,
                    .CommandType = CommandType.StoredProcedure,
                    .CommandText = "arps.Coeff_Add"
                }

                command.Parameters.AddWithValue("SmetaNo", SmetaNo)
                command.Parameters.AddWithValue("Line", coeff.Line)
                ' Procedure and record names differ here: Type comes from CoeffType, ObjType from
                ' CoeffApplyesTo, Operator from CoeffOperator, and Coeff from Value.
                command.Parameters.AddWithValue("Type", coeff.CoeffType)
                command.Parameters.AddWithValue("ObjType", coeff.CoeffApplyesTo)
                command.Parameters.AddWithValue("Operator", coeff.CoeffOperator)
                command.Parameters.AddWithValue("Coeff", coeff.Value)
                command.Parameters.AddWithValue("Name", coeff.Name)
                ' Justification is not replaced with an empty string here, unlike in AddSmeta, so
                ' a Nothing value leaves it out of the call.
                command.Parameters.AddWithValue("Justification", coeff.Justification)
                command.ExecuteNonQuery()
            End If
        End Sub

        ''' <summary>
        ''' Writes one limit row per call; nothing is returned, so callers cannot tell whether the
        ''' procedure inserted anything.
        ''' </summary>
        Public Overrides Sub AddLimit(SmetaNo As String, limit As ARPS.LimitCost)
            If Me.Connected Then
                Dim command As New SqlCommand With {
                    .Connection = _connection,
                    .CommandType = CommandType.StoredProcedure,
                    .CommandText = "arps.Limit_Add"
                }

                command.Parameters.AddWithValue("SmetaNo", SmetaNo)
                command.Parameters.AddWithValue("Line", limit.Line)
                command.Parameters.AddWithValue("Name", limit.Name)
                command.Parameters.AddWithValue("Coeff", limit.Coeff)
                command.Parameters.AddWithValue("Cost", limit.Cost)
                ' The SumCost parameter is fed from TotalCost, while Coeff and Cost keep their
                ' record names.
                command.Parameters.AddWithValue("SumCost", limit.TotalCost)
                command.ExecuteNonQuery()
            End If
        End Sub

    End Class

End Namespace
