' Builds a dialog listing estimate totals at successive stages: direct costs, after total
' coefficients, with overheads and profit, in current prices, then one stage per limit cost.
' InitOrder loads a document once to learn the coefficient types and limit costs, and fills the
' Items and Coeffs tables with a stage order for each. Calc then loads a fresh document per Items
' row, passing that order and the coefficient priorities, and stores one Totals row per stage.
Imports ConstructionProject.Smeta

Public Class SmetaTotals
    ''' <summary>
    ''' Coefficient types keyed by name; Calc uses it to tell correction coefficients apart from
    ''' limit-cost names in the Coeffs table.
    ''' </summary>
    Private CoeffByName As Dictionary(Of String, ArpsCBList.Coeff.CoeffType)
    Private CoeffByType As Dictionary(Of ARPSScheme.CoeffType, ArpsCBList.Coeff.CoeffType)
    Private Sub AddItem(ByVal Order As Byte, ByVal Item As String)
        With DsTotals.Items
            Dim row = .NewItemsRow
            row.Order = Order
            row.Name = Item
            .AddItemsRow(row)
        End With
    End Sub
    Private Sub AddCoeff(ByVal Coeff As String, ByVal Order As Byte)
        With DsTotals.Coeffs
            Dim row = .NewCoeffsRow
            row.Order = Order
            row.Coeff = Coeff
            .AddCoeffsRow(row)
        End With
    End Sub
    Private Sub InitOrder()
        ' This load only gathers the limit-cost list, so reversal positions are kept as they are.
        Dim LoadSettings As New ARPSDoc.SmetaLoadSettings

        LoadSettings.ReversalPositionsBehavior = ARPSDoc.SmetaLoadSettings.eReversalPositionsBehavior.AsIs
        LoadSettings.AddFromXml = False

        Dim doc As New ARPSDoc(LoadSettings)
        ARPSScheme.Loader.Create(doc, Nothing).Load()

        Dim coeffTypes = ArpsCBList.Coeff.CoeffType.GetList
        ' Both lookups come from the same list; a repeated Id or Name makes ToDictionary throw,
        ' which the constructor's handler reports.
        CoeffByType = coeffTypes.ToDictionary(Function(ct As ArpsCBList.Coeff.CoeffType) CType(ct.Id, ARPSScheme.CoeffType))
        CoeffByName = coeffTypes.ToDictionary(Function(ct As ArpsCBList.Coeff.CoeffType) ct.Name)

        AddItem(0, "Прямые затраты по смете")
        AddItem(1, "С учетом коэффициентов к итогам")
        AddItem(2, "Включая НР и СП")
        AddItem(3, "В текущих ценах")

        ' Inflation belongs to the current-prices stage (3), overheads and profit to stage 2, and
        ' every other type to stage 1.
        For Each ct As ArpsCBList.Coeff.CoeffType In coeffTypes
            Dim order As Byte = 1
            Select Case ct.Id
                Case ARPSScheme.CoeffType.Inflation
                    order = 3
                Case ARPSScheme.CoeffType.Overheads, ARPSScheme.CoeffType.Profit
                    order = 2
                Case Else
                    order = 1
            End Select
            AddCoeff(ct.Name, order)
        Next

        With DsTotals.Items
            For Each limitCost As ARPSDoc.LimitCost In doc.LimitCosts
                ' Each limit cost gets the next free order: after the fixed orders 0–3 the first
                ' gets 4, the second 5.
                Dim order As Byte = .Max(Function(it) it.Order) + 1
                AddItem(order, "Включая " & limitCost.Name)
                AddCoeff(limitCost.Name, order)
            Next
        End With
    End Sub
    Private Sub Calc()
        Dim LoadSettings = ARPSDoc.SmetaLoadSettings.LoadSettings
        ' Totals are computed with reversal positions converted into resources of the last
        ' position, unlike the load in InitOrder.
        LoadSettings.ReversalPositionsBehavior = ARPSDoc.SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources

        Dim items = DsTotals.Items
        Dim totals = DsTotals.Totals
        Dim coeffs = DsTotals.Coeffs

        'собираем коэффициенты с приоритетами
        Dim corrCoeffOrder As New Dictionary(Of ARPSScheme.CoeffType, Integer)
        Dim limitCostsOrder As New Dictionary(Of String, Integer)
        ' Names found among coefficient types become typed priorities; any other name is treated
        ' as a limit cost.
        For Each c As DataRow In coeffs.Rows
            Dim coeff = DirectCast(c, dsTotals.CoeffsRow)
            If CoeffByName.ContainsKey(coeff.Coeff) Then
                corrCoeffOrder.Add(CType(CInt(CoeffByName(coeff.Coeff).Id), ARPSScheme.CoeffType), coeff.Order)
            Else
                ' For a repeated limit-cost name only its first order is kept.
                If Not limitCostsOrder.ContainsKey(coeff.Coeff) Then
                    limitCostsOrder.Add(coeff.Coeff, coeff.Order)
                End If
            End If
        Next

        For Each i As DataRow In items.Rows
            Dim item = DirectCast(i, dsTotals.ItemsRow)
            Dim t = totals.NewTotalsRow
            t.Order = item.Order
            t.Name = item.Name

            Dim doc As New ARPSDoc(LoadSettings)
            Dim l As ARPSScheme.Loader = ARPSScheme.Loader.Create(doc, Nothing)

            doc.CorrCoeffOrder = corrCoeffOrder
            doc.LimitCostOrder = limitCostsOrder
            ' Each stage gets its own freshly loaded document, so one stage's settings never carry
            ' over to another.
            doc.CoeffOrder = t.Order

            ' A failed load ends the whole calculation; Totals rows already added stay in place.
            If Not l.Load() Then Return

            t.Cost = doc.docTotals.Cost

            ' The linked-positions total is the sum of the storned and added amounts, which are
            ' also stored separately.
            t.LinkedPositionsCost = doc.docTotals.StornedLinkedPositionsCost + doc.docTotals.AddedLinkedPositionsCost
            t.StornedLinkedPositionsCost = doc.docTotals.StornedLinkedPositionsCost
            t.AddedLinkedPositionsCost = doc.docTotals.AddedLinkedPositionsCost

            t.MaterialCost = doc.docTotals.CorrectedMaterialCost
            t.MachineryCost = doc.docTotals.CorrectedMachineryCost
            t.Salary = doc.docTotals.CorrectedBasicSalary
            t.Overheads = doc.docTotals.CorrectedOverheads
            t.Profit = doc.docTotals.CorrectedProfit
            totals.AddTotalsRow(t)

            ' The comments box is filled from the first stage whose document yields any comments,
            ' and is then left alone.
            If rtb_Comments.Text = String.Empty Then
                Dim comments = String.Empty
                For Each c As String In doc.Comments
                    comments &= c & vbNewLine
                Next
                rtb_Comments.Text = comments
            End If
        Next
    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Public Sub New()
        ' Этот вызов является обязательным для конструктора форм Windows.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        Try
            ' InitOrder must run first because Calc reads CoeffByName and the rows it creates; any
            ' exception is shown to the user and the form is still constructed.
            InitOrder()
            Calc()
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
        StartPosition = FormStartPosition.CenterParent
    End Sub
End Class
