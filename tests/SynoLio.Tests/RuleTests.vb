''' <summary>
''' The rules that the jobs rest on: totals and colours over several rows, the carrier already
''' checked, and Cancel in an input box.
''' </summary>
Public Class RuleTests
    ''' <summary>
    ''' Rows are numbered 1 to 4 when the last one is added. Before tax the four rows make 4 ×
    ''' 7450,00 = 29800,00. Row 3's rate is changed to 12,00, but the fourth row carries 25,00, and
    ''' that last rate is the one applied: 29800,00 × 25 % = 7450,00, for 37250,00 in all.
    ''' </summary>
    <Fact>
    Public Sub AddRow_TotalsSumEveryRowAndTakeLastRate()
        OnForm(Sub(form)
                   For i As Integer = 1 To 3
                       form.btn_AddRow.PerformClick()
                   Next
                   form.ListView1.Items(2).SubItems(8).Text = "12,00"
                   form.btn_AddRow.PerformClick()
                   ' Row numbers 1 to 4 must follow the order in which the rows were added.
                   Assert.Equal({"1", "2", "3", "4"}, form.ListView1.Items.Cast(Of ListViewItem)().Select(Function(r) r.Text))
                   Assert.Equal({"29800,00", "25,00", "7450,00", "37250,00", "37250,00"}, {form.btn_OrderAmountBeforeTax.Text, form.btn_OrderTaxProcent.Text, form.btn_OrderTaxAmount.Text, form.btn_OrderAmountAfterTax.Text, form.btn_OrderAmountTotal.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub AddRow_RecoloursEveryRowAndTotalByItsSign()
        OnForm(Sub(form)
                   For i As Integer = 1 To 3
                       form.btn_AddRow.PerformClick()
                   Next
                   ' A credit row: negative price and VAT, so the amount to pay drops below zero.
                   form.ListView1.Items(0).SubItems(3).Text = "-149,00"
                   form.ListView1.Items(0).SubItems(9).Text = "-20000,00"
                   ' A row with nothing left and no price.
                   form.ListView1.Items(1).SubItems(3).Text = "0,00"
                   form.ListView1.Items(1).SubItems(7).Text = "0,00"
                   ' A row with some left to deliver.
                   form.ListView1.Items(2).SubItems(7).Text = "2,00"
                   form.btn_AddRow.PerformClick()
                   Dim rows = form.ListView1.Items
                   ' Subitem 7 takes its back colour from its sign: negative gives LightSalmon,
                   ' zero gives LimeGreen, positive gives Yellow. A negative price is drawn in red
                   ' and any other price in black.
                   Assert.Equal({Color.LightSalmon, Color.Red}, {rows(0).SubItems(7).BackColor, rows(0).SubItems(3).ForeColor})
                   Assert.Equal({Color.LimeGreen, Color.Black}, {rows(1).SubItems(7).BackColor, rows(1).SubItems(3).ForeColor})
                   Assert.Equal({Color.Yellow, Color.Black}, {rows(2).SubItems(7).BackColor, rows(2).SubItems(3).ForeColor})
                   ' Per-cell colours only show when the row does not apply its own style to its
                   ' subitems.
                   Assert.False(rows(0).UseItemStyleForSubItems)
                   ' With the credit row, the total is negative, and a negative total is given a
                   ' red back colour.
                   Assert.Equal("-6962,50", form.btn_OrderAmountTotal.Text)
                   Assert.Equal(Color.Red, form.btn_OrderAmountTotal.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub Carrier_ClickOnCheckedOne_ChangesNothing()
        OnForm(Sub(form)
                   form.mnuDeliveryCompanyDHL.PerformClick()
                   ' A second click on the carrier that is already checked leaves it checked
                   ' rather than unchecking it.
                   form.mnuDeliveryCompanyDHL.PerformClick()
                   Assert.True(form.mnuDeliveryCompanyDHL.Checked)
                   Assert.False(form.mnuDeliveryCompanyPosten.Checked)
                   Assert.Equal("DHL", form.btn_DeliveryCompany.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub InputBox_Cancel_ClearsField()
        OnForm(Sub(form)
                   form.btn_OrderClientName.Text = "förra"
                   ' Cancel throws away the typed reply. InputBox returns an empty string on
                   ' Cancel, and the field is set to that.
                   Answer(form.btn_OrderClientName, "Cancel", "ny")
                   Assert.Equal("", form.btn_OrderClientName.Text)
               End Sub)
    End Sub
End Class
