''' <summary>
''' A Windows Forms order sheet that fills in an order number, date, check number and signature when
''' it loads, and styles a header strip. The buttons copy a value, open drop-down menus, or ask for
''' text through input boxes. The status, priority and delivery-company menus write their choice
''' back into the button that opened them. Adding a line item appends a sample row to ListView1,
''' then recolours every row and recomputes the before-tax, tax and total buttons from the whole
''' list.
''' </summary>
Public Class frmOrder
    Private Sub btn_OrderId_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OrderId.Click
        ' Echoing Clipboard.GetText after SetText shows the user what the clipboard now holds, not
        ' just the button text.
        Clipboard.SetText(btn_OrderId.Text)
        MsgBox("Ärendenummret är nu kopierat" & vbNewLine & vbNewLine & "Följande information finns i minnet: " & vbNewLine & Clipboard.GetText & vbNewLine & vbNewLine & "Använd följande kommando för att klistra in från minnet" & vbNewLine & "Ctrl + V", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Bekräftelse")
    End Sub

    Private Sub btn_OrderDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OrderDate.Click

    End Sub

    Private Sub btn_OrderCheckId_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OrderCheckId.Click

    End Sub

    Private Sub btn_OrderSignature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OrderSignature.Click

    End Sub

    Private Sub frmOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Generate OrderId
        Randomize() 'VBMATH
        ' Rnd returns a value from 0 up to but not including 1, so the suffix runs from 0 to 9998
        ' with no zero padding. For example, 0.05 gives Int(499.95) = 499, so the id is six yyMMdd
        ' digits, then "-499".
        btn_OrderId.Text = Format$(Today.Date, "yyMMdd") & "-" & Int(Rnd() * 9999)
        'Generate OrderDate
        btn_OrderDate.Text = Today.Date
        'Generate OrderCheckId
        btn_OrderCheckId.Text = btn_OrderId.Text
        'Generate OrderSignature
        btn_OrderSignature.Text = System.Environment.UserName


        'Set Label Properties in picTop
        lbl_frmTitle.Parent = picTop
        ' Transparent lets picTop show through only because the label's parent was just set to
        ' picTop. The location (40,10) is measured inside picTop, not the form.
        lbl_frmTitle.BackColor = Color.Transparent
        lbl_frmTitle.BringToFront()
        lbl_frmTitle.Location = New Point(40, 10)

        'Set PictureBox Properties in picTop
        PictureBox1.Parent = picTop
        PictureBox1.BackColor = Color.Transparent
        PictureBox1.BringToFront()
        ' The icon is 36 wide at x = 4, so it ends at x = 40, exactly where the title label
        ' starts.
        PictureBox1.Size = New Size(36, 36)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.Location = New Point(4, 7)

        'Set menuStripDelivery item "postens" as default on form load
        mnuDeliveryCompanyPosten.Checked = True
        ' Setting Checked here matters: the delivery click handlers act only on unchecked items,
        ' so this default counts as already chosen.
        btn_DeliveryCompany.Text = mnuDeliveryCompanyPosten.Text

        'Set Default Delivery Company Menu Item 
        mnuDeliveryCompanyPosten.Checked = True
        btn_DeliveryCompany.Text = mnuDeliveryCompanyPosten.Text

    End Sub

    Private Sub btn_OrderPriority_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OrderPriority.Click
        ' The point is relative to the button, so the menu opens 25 pixels below the button's
        ' top-left corner.
        mnuOrderPriority.Show(btn_OrderPriority, New Point(0, 25))
    End Sub

    Private Sub btn_OrderStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OrderStatus.Click
        mnuOrderStatus.Show(btn_OrderStatus, New Point(0, 25))
    End Sub

    Private Sub btn_DeliveryCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DeliveryCompany.Click
        mnuDeliveryCompany.Show(btn_DeliveryCompany, New Point(0, 25))
    End Sub

    ''' <summary>
    ''' The new row number comes from the item count. Each click recolours all rows and recomputes
    ''' every total from scratch, so the totals always reflect the whole list.
    ''' </summary>
    Private Sub btn_AddRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AddRow.Click
        Randomize() 'VBMATH
        Dim li As ListViewItem
        'row
        Dim nextRow As Integer = ListView1.Items.Count + 1
        ' Column index 0 is the row number, then productId 1, description 2, unitPrice 3, unit 4,
        ' orderQty 5, deliveryQty 6, residue 7, taxProcent 8, tax 9, rowSum 10 and notes 11. Val
        ' reads "50,00" as 50 because it stops at the comma, and reads "52.00" as 52, so the
        ' residue is -2. Tax and rowSum instead convert the text with the current culture. With a
        ' comma decimal separator, tax is 149 × 50 × 25 / 100 = 1862.5, and rowSum is 7450 +
        ' 1862.5 = 9312.5.
        li = ListView1.Items.Add(nextRow)
        'productId
        li.SubItems.Add(Int(Rnd() * 100000))
        'description
        li.SubItems.Add("TOALETTPAPPER KATRIN BASIC 360")
        'unitPrice
        li.SubItems.Add("149,00")
        'unit
        li.SubItems.Add("ST")
        'orderQty
        li.SubItems.Add("50,00")
        'deliveryQty
        li.SubItems.Add("52.00")
        'residuelistingQty
        li.SubItems.Add(Format(Val(li.SubItems(5).Text) - Val(li.SubItems(6).Text), "0.00"))
        'taxProcent
        li.SubItems.Add("25,00")
        'tax
        li.SubItems.Add(Format(li.SubItems(3).Text * li.SubItems(5).Text * li.SubItems(8).Text / 100, "0.00"))
        'rowSum
        li.SubItems.Add(Format(li.SubItems(3).Text * li.SubItems(5).Text + li.SubItems(9).Text, ".00"))
        'rowNotes
        li.SubItems.Add("Ingen information")

        'Color update rows with negative quantity
        Dim i As Integer
        ' Every row is restyled, not just the new one, so the colours always match the current
        ' values.
        For i = 0 To ListView1.Items.Count - 1
            ' Branches are tried in order. The row goes yellow only when both the remaining qty
            ' and the unit price are positive; else a negative one turns it red, and a zero one
            ' green. Comparing text with a number converts the text with the current culture.
            If (ListView1.Items(i).SubItems.Item(7).Text > 0 And ListView1.Items(i).SubItems.Item(3).Text > 0) Then
                ' Subitem colours and fonts are ignored unless the item stops applying its own
                ' style to all subitems.
                ListView1.Items(i).UseItemStyleForSubItems = False
                ListView1.Items(i).SubItems.Item(7).BackColor = Color.Yellow
                ListView1.Items(i).SubItems.Item(3).ForeColor = Color.Black
                ListView1.Items(i).SubItems.Item(7).Font = New Font(Me.Font, FontStyle.Regular)

            ElseIf (ListView1.Items(i).SubItems.Item(7).Text < 0 Or ListView1.Items(i).SubItems.Item(3).Text < 0) Then
                ListView1.Items(i).UseItemStyleForSubItems = False
                ListView1.Items(i).SubItems.Item(7).BackColor = Color.LightSalmon
                ListView1.Items(i).SubItems.Item(3).ForeColor = Color.Red
                ListView1.Items(i).SubItems.Item(7).Font = New Font(Me.Font, FontStyle.Regular)
            ElseIf (ListView1.Items(i).SubItems.Item(7).Text = 0 Or ListView1.Items(i).SubItems.Item(3).Text = 0) Then
                ListView1.Items(i).UseItemStyleForSubItems = False
                ListView1.Items(i).SubItems.Item(7).BackColor = Color.LimeGreen
                ListView1.Items(i).SubItems.Item(3).ForeColor = Color.Black
                ListView1.Items(i).SubItems.Item(7).Font = New Font(Me.Font, FontStyle.Regular)
            End If
        Next

        'Loop through the ListViewItems and update './modify/edit' the NettoPrice Cells
        Dim listTotalAmount As Double = 0
        ' This loop reuses li as its iteration variable. The product is computed first and then
        ' parsed back, so the sum is unit price times order quantity per row; for the sample row
        ' that is 149 × 50 = 7450.
        For Each li In ListView1.Items
            Dim listValue As Double
            If Double.TryParse(li.SubItems(3).Text * li.SubItems(5).Text, listValue) Then
                listTotalAmount += listValue
            End If
        Next

        btn_OrderAmountBeforeTax.Text = Format(listTotalAmount, "0.00")

        'Loop through the ListViewItems and update './modify/edit' the taxAmount Cells
        Dim listTotalTax As Double = 0
        For Each li In ListView1.Items
            Dim listValue As Double
            ' This sums the stored per-row tax text. For the sample row, 1862.5 is added.
            If Double.TryParse(li.SubItems(9).Text, listValue) Then
                listTotalTax += listValue
            End If
        Next

        btn_OrderTaxAmount.Text = Format(listTotalTax, "0.00")

        'Loop through the ListViewItems and update './modify/edit' the AfterTax Cells
        Dim listTotalAfterTax As Double = 0
        For Each li In ListView1.Items
            Dim listValue As Double
            ' The same net-plus-tax sum as the rowSum column, so one sample row gives 9312.5.
            If Double.TryParse(li.SubItems(3).Text * li.SubItems(5).Text + li.SubItems(9).Text, listValue) Then
                listTotalAfterTax += listValue
            End If
        Next

        btn_OrderAmountAfterTax.Text = Format(listTotalAfterTax, "0.00")
        ' The grand total is the after-tax sum, so both buttons show the same figure.
        btn_OrderAmountTotal.Text = Format(listTotalAfterTax, "0.00")

        Dim a As Integer
        ' Each pass overwrites the button, so it ends up showing the last row's tax percentage
        ' ("25,00" for sample rows). With an empty list the loop does not run and the button keeps
        ' its previous text.
        For a = 0 To ListView1.Items.Count - 1
            btn_OrderTaxProcent.Text = ListView1.Items(a).SubItems(8).Text
        Next
        ' The text is converted back to a number for the comparison. Any negative total turns the
        ' button red; zero or more turns it green.
        If btn_OrderAmountTotal.Text < 0 Then
            btn_OrderAmountTotal.BackColor = Color.Red
        ElseIf btn_OrderAmountTotal.Text >= 0 Then
            btn_OrderAmountTotal.BackColor = Color.Green
        End If

    End Sub

    Private Sub mnuDeliveryCompany_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuDeliveryCompany.Opening

    End Sub

    Private Sub mnuOrderStatus_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuOrderStatus.Opening

    End Sub

    ''' <summary>
    ''' Each status item sets white text and a distinct background (green new, blue running, red
    ''' closed). It then copies the menu item's own text, so renaming the item changes what the
    ''' button shows.
    ''' </summary>
    Private Sub mnuOrderStatusNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOrderStatusNew.Click
        btn_OrderStatus.ForeColor = Color.White
        btn_OrderStatus.BackColor = Color.Green
        btn_OrderStatus.Text = mnuOrderStatusNew.Text
    End Sub

    Private Sub mnuOrderStatusRunning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOrderStatusRunning.Click
        btn_OrderStatus.ForeColor = Color.White
        btn_OrderStatus.BackColor = Color.Blue
        btn_OrderStatus.Text = mnuOrderStatusRunning.Text
    End Sub

    Private Sub mnuOrderStatusClosed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOrderStatusClosed.Click
        btn_OrderStatus.ForeColor = Color.White
        btn_OrderStatus.BackColor = Color.Red
        btn_OrderStatus.Text = mnuOrderStatusClosed.Text
    End Sub

    ''' <summary>
    ''' The four delivery handlers act like radio buttons: each checks its own item and clears the
    ''' other three. Clicking the item that is already checked does nothing, so exactly one stays
    ''' checked.
    ''' </summary>
    Private Sub mnuDeliveryCompanyPosten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeliveryCompanyPosten.Click
        If mnuDeliveryCompanyPosten.Checked = False Then
            mnuDeliveryCompanyPosten.Checked = True
            mnuDeliveryCompanyDHL.Checked = False
            mnuDeliveryCompanySchenker.Checked = False
            mnuDeliveryCompanyBussgods.Checked = False
            btn_DeliveryCompany.Text = mnuDeliveryCompanyPosten.Text
        End If
    End Sub

    Private Sub mnuDeliveryCompanyDHL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeliveryCompanyDHL.Click
        If mnuDeliveryCompanyDHL.Checked = False Then
            mnuDeliveryCompanyPosten.Checked = False
            mnuDeliveryCompanyDHL.Checked = True
            mnuDeliveryCompanySchenker.Checked = False
            mnuDeliveryCompanyBussgods.Checked = False
            btn_DeliveryCompany.Text = mnuDeliveryCompanyDHL.Text
        End If
    End Sub

    Private Sub mnuDeliveryCompanySchenker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeliveryCompanySchenker.Click
        If mnuDeliveryCompanySchenker.Checked = False Then
            mnuDeliveryCompanyPosten.Checked = False
            mnuDeliveryCompanyDHL.Checked = False
            mnuDeliveryCompanySchenker.Checked = True
            mnuDeliveryCompanyBussgods.Checked = False
            btn_DeliveryCompany.Text = mnuDeliveryCompanySchenker.Text
        End If
    End Sub

    Private Sub mnuDeliveryCompanyBussgods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeliveryCompanyBussgods.Click
        If mnuDeliveryCompanyBussgods.Checked = False Then
            mnuDeliveryCompanyPosten.Checked = False
            mnuDeliveryCompanyDHL.Checked = False
            mnuDeliveryCompanySchenker.Checked = False
            mnuDeliveryCompanyBussgods.Checked = True
            btn_DeliveryCompany.Text = mnuDeliveryCompanyBussgods.Text
        End If
    End Sub

    Private Sub mnuOrderPriorityNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOrderPriorityNormal.Click

        ' Unlike status, priority writes fixed text rather than the menu item's text, so renaming
        ' the menu item will not change the button.
        btn_OrderPriority.ForeColor = Color.White
        btn_OrderPriority.BackColor = Color.Green
        btn_OrderPriority.Text = "Normal"
    End Sub

    Private Sub mnuOrderPriorityQuick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOrderPriorityQuick.Click
        btn_OrderPriority.ForeColor = Color.White
        btn_OrderPriority.BackColor = Color.Red
        btn_OrderPriority.Text = "Brådskande"
    End Sub


    Private Sub picTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTop.Click

    End Sub

    Private Sub lbl_frmTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_frmTitle.Click

    End Sub

    Private Sub btn_OrderRefInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OrderRefInput.Click
        ' InputBox is prefilled with the current text, so pressing OK without typing keeps it.
        ' Cancel returns an empty string, which then clears the field.
        Dim userInput As String = InputBox("Ange referenstext (Rek. Nr, Köpare, osv.)", "Referenstext", btn_OrderRefInput.Text)
        btn_OrderRefInput.Text = userInput
    End Sub

    Private Sub btn_OrderClientId_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OrderClientId.Click
        ' Same prefill-and-replace pattern as the reference field; the customer number is stored
        ' as free text with no format check.
        Dim userInput As String = InputBox("Ange klientens kundnummer här:", "Kundnummer", btn_OrderClientId.Text)
        btn_OrderClientId.Text = userInput
    End Sub

    Private Sub btn_OrderClientName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_OrderClientName.Click
        ' The name is taken as typed, including an empty string from Cancel.
        Dim userInput As String = InputBox("Ange klientens namn här:", "Namn", btn_OrderClientName.Text)
        btn_OrderClientName.Text = userInput
    End Sub

    Private Sub btn_OrderClientPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OrderClientPhone.Click
        ' The phone number is stored as entered, with no validation.
        Dim userInput As String = InputBox("Ange klientens telefonnummer här:", "Telefon", btn_OrderClientPhone.Text)
        btn_OrderClientPhone.Text = userInput
    End Sub
End Class
