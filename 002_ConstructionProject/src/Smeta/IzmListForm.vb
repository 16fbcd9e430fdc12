Imports System.Data.SqlClient

Namespace Smeta
    ''' <summary>
    ''' The changes (ss.Izm_Select) of a version of the estimate data for an object, against the
    ''' summary-estimate version SSVersionId.
    ''' </summary>
    Public Class IzmListForm
        Inherits UniversalGrid

        Private ReadOnly cmd As SqlCommand

        Public Sub New()
            Me.New(New SqlCommand("ss.Izm_Select", UltraXLS.CommonMisc.db) With {.CommandType = CommandType.StoredProcedure})
        End Sub

        Private Sub New(cmd As SqlCommand)
            MyBase.New(New UniversalGridControl(cmd, "Ид."))
            Me.cmd = cmd
            cmd.Parameters.AddWithValue("@VersionId", -1)
            cmd.Parameters.AddWithValue("@SSVersionId", -1)
            cmd.Parameters.AddWithValue("@ObjectId", -1)
            Text = "Изменения"
            tsbSelect.Visible = False
            tsbAdd.Visible = False
            tsbEdit.Visible = False
            tsbDelete.Visible = False
        End Sub

        Public Property VersionId As Integer
            Get
                Return CInt(cmd.Parameters("@VersionId").Value)
            End Get
            Set(value As Integer)
                cmd.Parameters("@VersionId").Value = value
            End Set
        End Property

        Public Property SSVersionId As Integer
            Get
                Return CInt(cmd.Parameters("@SSVersionId").Value)
            End Get
            Set(value As Integer)
                cmd.Parameters("@SSVersionId").Value = value
            End Set
        End Property

        Public Property ObjectId As Integer
            Get
                Return CInt(cmd.Parameters("@ObjectId").Value)
            End Get
            Set(value As Integer)
                cmd.Parameters("@ObjectId").Value = value
            End Set
        End Property
    End Class
End Namespace
