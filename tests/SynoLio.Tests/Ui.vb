' Mono's Windows Forms and its drawing library are not made for two threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the order form as the program does: on a thread of its own, under the Swedish culture, with
''' its modal dialogs answered the way a user would.
''' </summary>
Friend Module Ui
    Public Sub OnThread(ByVal test As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim thread As New Threading.Thread(Sub()
                                               Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("sv-SE")
                                               Try
                                                   test()
                                               Catch ex As Exception
                                                   failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                               End Try
                                           End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Public Sub OnForm(ByVal test As Action(Of SynoLio.frmOrder))
        OnThread(Sub()
                     Using form As New SynoLio.frmOrder
                         form.Show()
                         test(form)
                     End Using
                 End Sub)
    End Sub

    ''' <summary>
    ''' Clicks a button that opens a modal dialog, then, from a timer, types the reply into the dialog's
    ''' text box where one is given and clicks the dialog's button of that text. Returns the dialog's
    ''' title and texts as it opened.
    ''' </summary>
    Public Function Answer(ByVal opener As Button, ByVal buttonText As String, Optional ByVal reply As String = Nothing) As String
        Dim shown As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not TypeOf f Is SynoLio.frmOrder)
                                       If dialog Is Nothing Then Return
                                       timer.Stop()
                                       ' Mono's message box paints its text itself rather than holding it in a label.
                                       Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       shown = dialog.Text & vbLf & If(message Is Nothing, "", message.GetValue(dialog))
                                       For Each part As Control In dialog.Controls
                                           shown &= vbLf & part.Text
                                           If TypeOf part Is TextBox AndAlso reply IsNot Nothing Then part.Text = reply
                                       Next
                                       For Each part As Button In dialog.Controls.OfType(Of Button)().Where(Function(b) b.Text = buttonText).ToList()
                                           part.PerformClick()
                                       Next
                                   End Sub
            timer.Start()
            opener.PerformClick()
        End Using
        Return shown
    End Function
End Module
