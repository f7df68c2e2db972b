''' <summary>
''' One test for each job of the order form, driven through its controls.
''' </summary>
Public Class JobTests
    <Fact>
    Public Sub Start_OpensOrderFormWithHeaderFilled()
        OnThread(Sub()
                     Dim form As SynoLio.frmOrder = Nothing
                     Dim hidden As New List(Of String)
                     Dim totalColour, shadowColour, lightColour As Color
                     Dim band As New List(Of Control)
                     ' Stopping the timer first makes this handler run only once.
                     ' Application.OpenForms then finds the order form that the program's own
                     ' startup opened, and everything the assertions need is copied into locals
                     ' before the loop ends.
                     Dim inspect As EventHandler = Sub(sender, e)
                         CType(sender, Timer).Stop()
                         form = Application.OpenForms.OfType(Of SynoLio.frmOrder)().FirstOrDefault()
                         If form IsNot Nothing Then
                             ' The children of picTop are collected separately, so that the
                             ' visibility check covers the controls inside the header band as well
                             ' as the form's own top-level controls.
                             band.AddRange(form.picTop.Controls.Cast(Of Control)())
                             hidden.AddRange(form.Controls.Cast(Of Control)().Concat(band).Where(Function(c) Not c.Visible).Select(Function(c) c.Name))
                             ' ScreenColour reads what was actually painted on screen, so this
                             ' checks the total button's rendered back colour at a point just
                             ' inside its top-left corner.
                             totalColour = ScreenColour(form.btn_OrderAmountTotal, New Point(10, 5))
                             ' This point is in the form's client coordinates, halfway between the
                             ' right edge of btn_DeleteRow and the left edge of btn_Save, at
                             ' LineShape1's Y1. That gap is where the line can be seen, because
                             ' ShapeContainer draws its shapes in the form's Paint, under the
                             ' controls.
                             Dim lineAt As New Point((form.btn_DeleteRow.Right + form.btn_Save.Left) \ 2, form.LineShape1.Y1)
                             shadowColour = ScreenColour(form, lineAt)
                             ' The same x, moved down by the distance between the two lines' Y1
                             ' values, lands on LineShape2's row.
                             lightColour = ScreenColour(form, lineAt + New Size(0, form.LineShape2.Y1 - form.LineShape1.Y1))
                         End If
                         ' ExitThread ends the message loop, so Run returns and the assertions
                         ' below run on this same STA thread.
                         Application.ExitThread()
                     End Sub
                     Using timer As New Timer With {.Interval = 1000}
                         AddHandler timer.Tick, inspect
                         timer.Start()
                         ' Run with no arguments starts the application the way the program does.
                         ' It blocks until the timer handler calls ExitThread.
                         SynoLio.My.MyProject.Application.Run(New String() {})
                     End Using

                     ' If no order form was open when the timer fired, form is still Nothing and
                     ' the test fails here, not with a null reference further down.
                     Assert.NotNull(form)
                     ' The order id is today's date as six digits (yyMMdd), a dash, then one to
                     ' four digits.
                     Assert.Matches("^" & Today.ToString("yyMMdd") & "-\d{1,4}$", form.btn_OrderId.Text)
                     Assert.InRange(CInt(form.btn_OrderId.Text.Split("-"c)(1)), 0, 9998)
                     ' ToShortDateString follows the sv-SE culture that OnThread sets on this
                     ' thread.
                     Assert.Equal(Today.ToShortDateString(), form.btn_OrderDate.Text)
                     Assert.Equal(form.btn_OrderId.Text, form.btn_OrderCheckId.Text)
                     Assert.Equal(Environment.UserName, form.btn_OrderSignature.Text)
                     Assert.Equal("Posten", form.btn_DeliveryCompany.Text)
                     Assert.True(form.mnuDeliveryCompanyPosten.Checked)
                     Assert.Equal("Normal", form.btn_OrderPriority.Text)
                     Assert.Equal("Nytt ärende", form.btn_OrderStatus.Text)
                     Assert.Equal("Skapa nytt ärende", form.lbl_frmTitle.Text)
                     ' After sorting by name, the header band must hold exactly these two
                     ' controls, no more and no fewer.
                     Assert.Equal({form.lbl_frmTitle, form.PictureBox1}, band.OrderBy(Function(c) c.Name))
                     Assert.Empty(hidden)
                     ' Colours are compared through ToArgb because a pixel read from the screen
                     ' has no known-colour name, and Color equality also compares that name.
                     Assert.Equal(Color.Green.ToArgb(), totalColour.ToArgb())
                     Assert.Equal(SystemColors.ButtonShadow.ToArgb(), shadowColour.ToArgb())
                     Assert.Equal(Color.White.ToArgb(), lightColour.ToArgb())
                 End Sub)
    End Sub

    ''' <summary>
    ''' Copies a single screen pixel at a point given in the control's client coordinates. It needs
    ''' the form to be shown and not covered by other windows.
    ''' </summary>
    Private Shared Function ScreenColour(ByVal control As Control, ByVal at As Point) As Color
        Using shot As New Bitmap(1, 1)
            Using g As Graphics = Graphics.FromImage(shot)
                g.CopyFromScreen(control.PointToScreen(at), Point.Empty, New Size(1, 1))
            End Using
            Return shot.GetPixel(0, 0)
        End Using
    End Function

    ''' <summary>
    ''' Answer clicks OK in the confirmation box, and the id must then be on the clipboard and named
    ''' in the box's message.
    ''' </summary>
    <Fact>
    Public Sub OrderId_Click_CopiesNumberAndConfirms()
        OnForm(Sub(form)
                   Dim shown As String = Answer(form.btn_OrderId, "OK")
                   Assert.Equal(form.btn_OrderId.Text, Clipboard.GetText())
                   Assert.StartsWith("Bekräftelse", shown)
                   Assert.Contains("Följande information finns i minnet: " & vbNewLine & form.btn_OrderId.Text & vbNewLine, shown)
               End Sub)
    End Sub

    ''' <summary>
    ''' The context menu must be visible and open with its top-left corner 25 pixels below the
    ''' button's top-left corner, in screen coordinates.
    ''' </summary>
    Private Shared Sub OpensUnder(ByVal button As Button, ByVal menu As ContextMenuStrip)
        button.PerformClick()
        Assert.True(menu.Visible)
        Assert.Equal(button.PointToScreen(New Point(0, 25)), menu.Location)
    End Sub

    <Fact>
    Public Sub Priority_Menu_SetsColoursAndText()
        OnForm(Sub(form)
                   OpensUnder(form.btn_OrderPriority, form.mnuOrderPriority)
                   form.mnuOrderPriorityQuick.PerformClick()
                   Assert.Equal({"Brådskande", Color.White, Color.Red}, {form.btn_OrderPriority.Text, form.btn_OrderPriority.ForeColor, form.btn_OrderPriority.BackColor})
                   form.mnuOrderPriorityNormal.PerformClick()
                   Assert.Equal({"Normal", Color.White, Color.Green}, {form.btn_OrderPriority.Text, form.btn_OrderPriority.ForeColor, form.btn_OrderPriority.BackColor})
               End Sub)
    End Sub

    <Fact>
    Public Sub Status_Menu_SetsColoursAndText()
        OnForm(Sub(form)
                   OpensUnder(form.btn_OrderStatus, form.mnuOrderStatus)
                   ' Each status item is paired with the back colour it must give the button. The
                   ' button's text must become the item's own text, and its fore colour must be
                   ' white.
                   For Each item In {Tuple.Create(form.mnuOrderStatusRunning, Color.Blue), Tuple.Create(form.mnuOrderStatusClosed, Color.Red), Tuple.Create(form.mnuOrderStatusNew, Color.Green)}
                       item.Item1.PerformClick()
                       Assert.Equal({item.Item1.Text, Color.White, item.Item2}, {form.btn_OrderStatus.Text, form.btn_OrderStatus.ForeColor, form.btn_OrderStatus.BackColor})
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub Carrier_Menu_KeepsOneCheckedAndShowsIt()
        OnForm(Sub(form)
                   OpensUnder(form.btn_DeliveryCompany, form.mnuDeliveryCompany)
                   Dim carriers = {form.mnuDeliveryCompanyPosten, form.mnuDeliveryCompanyDHL, form.mnuDeliveryCompanySchenker, form.mnuDeliveryCompanyBussgods}
                   ' Bussgods sits under the Other submenu. carriers leaves Other out, so the
                   ' one-checked check covers only the four carriers that can be picked.
                   Assert.Same(form.mnuDeliveryCompanyOther, form.mnuDeliveryCompanyBussgods.OwnerItem)
                   ' Each click must move the check mark away from the previous pick. The list
                   ' ends with Posten, which puts back the default the form starts with.
                   For Each picked In {form.mnuDeliveryCompanyDHL, form.mnuDeliveryCompanySchenker, form.mnuDeliveryCompanyBussgods, form.mnuDeliveryCompanyPosten}
                       picked.PerformClick()
                       Assert.Equal({picked}, carriers.Where(Function(c) c.Checked))
                       Assert.Equal(picked.Text, form.btn_DeliveryCompany.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ClientFields_InputBox_StoresTypedText()
        OnForm(Sub(form)
                   For Each field In {Tuple.Create(form.btn_OrderClientId, "Kundnummer"), Tuple.Create(form.btn_OrderClientName, "Namn"), Tuple.Create(form.btn_OrderClientPhone, "Telefon")}
                       field.Item1.Text = "förra"
                       Dim shown As String = Answer(field.Item1, "OK", "ny " & field.Item2)
                       ' Answer puts the dialog title first, so the title must be the field's
                       ' prompt word. The old text must also show up as the text of one of the
                       ' dialog's controls.
                       Assert.StartsWith(field.Item2 & vbLf, shown)
                       Assert.Contains(vbLf & "förra" & vbLf, shown)
                       Assert.Equal("ny " & field.Item2, field.Item1.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub Reference_InputBox_StoresTypedText()
        OnForm(Sub(form)
                   form.btn_OrderRefInput.Text = "förra"
                   Dim shown As String = Answer(form.btn_OrderRefInput, "OK", "Rek. Nr 1")
                   Assert.StartsWith("Referenstext" & vbLf, shown)
                   Assert.Contains(vbLf & "förra" & vbLf, shown)
                   Assert.Equal("Rek. Nr 1", form.btn_OrderRefInput.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AddRow_AddsSampleRowAndTotals()
        OnForm(Sub(form)
                   form.btn_AddRow.PerformClick()
                   ' Single also asserts that exactly one row was added.
                   Dim row As ListViewItem = form.ListView1.Items.Cast(Of ListViewItem)().Single()
                   Dim texts = row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray()
                   Assert.Equal("1", texts(0))
                   ' The second column holds a number between 0 and 99999.
                   Assert.InRange(CInt(texts(1)), 0, 99999)
                   ' 50,00 minus 52.00 gives the -2,00 in subitem 7. Then 149,00 × 50,00 =
                   ' 7450,00, plus 25 % VAT of 1862,50, makes 9312,50.
                   Assert.Equal({"TOALETTPAPPER KATRIN BASIC 360", "149,00", "ST", "50,00", "52.00", "-2,00", "25,00", "1862,50", "9312,50", "Ingen information"}, texts.Skip(2))
                   ' A negative value in subitem 7 gives that cell a LightSalmon back colour.
                   Assert.Equal(Color.LightSalmon, row.SubItems(7).BackColor)
                   ' With one row, the form's totals equal that row's figures, and the amount to
                   ' pay equals the amount after tax.
                   Assert.Equal({"7450,00", "25,00", "1862,50", "9312,50", "9312,50"}, {form.btn_OrderAmountBeforeTax.Text, form.btn_OrderTaxProcent.Text, form.btn_OrderTaxAmount.Text, form.btn_OrderAmountAfterTax.Text, form.btn_OrderAmountTotal.Text})
                   Assert.Equal(Color.Green, form.btn_OrderAmountTotal.BackColor)
               End Sub)
    End Sub
End Class
