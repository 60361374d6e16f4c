' Drives Form1 as the program creates it: New Form1, shown, controls found by their Name and
' pressed with PerformClick. The fr-FR culture makes the keypad's "," the decimal separator.
Public Class Form1Tests

    ''' <summary>
    ''' Every test gets its form here, so the culture is set before the form is built and reads or
    ''' formats any number. fr-FR is why results are compared as "84,202", with a comma.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Thread.CurrentThread.CurrentCulture = New CultureInfo("fr-FR")
        Dim form As New Form1()
        ' The form is shown because a control's Visible reads False while its form is hidden,
        ' whatever the control's own setting, so the panel checks need a shown form.
        form.Show()
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        ' Passing True also searches nested containers such as panels. Indexing (0) throws when no
        ' control has the name, so a renamed control fails the test at once.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Press(form As Form, ParamArray names As String())
        For Each name As String In names
            ' The variable is typed Object so the PerformClick call is late-bound and one helper
            ' presses Buttons and RadioButtons alike. Names are pressed in the order given.
            Dim control As Object = form.Controls.Find(name, True)(0)
            control.PerformClick()
        Next
    End Sub

    Private Shared Function Calculate(form As Form, creatinine As String, age As String) As String
        Find(Of TextBox)(form, "textBox1").Text = creatinine
        Find(Of TextBox)(form, "TextBox2").Text = age
        Press(form, "Button2")
        Return Find(Of TextBox)(form, "TextBox3").Text
    End Function

    ' Runs the action and returns the caption of the message box that it opened, after closing
    ' it, or Nothing when it opened none.
    Private Shared Function MessageCaption(action As Action) As String
        Dim caption As String = Nothing
        ' A WinForms timer ticks only while messages are pumped on this thread, so the handler can
        ' run only while the action is inside a message loop of its own. With no such loop,
        ' caption stays Nothing.
        Dim poll As New System.Windows.Forms.Timer With {.Interval = 100}
        ' Takes the first open form that is not the main window, records its Text and closes it,
        ' which lets the action return.
        AddHandler poll.Tick, Sub()
                                  For Each open As Form In Application.OpenForms
                                      If Not TypeOf open Is Form1 Then
                                          caption = open.Text
                                          open.Close()
                                          Exit For
                                      End If
                                  Next
                              End Sub
        poll.Start()
        action()
        ' Disposing stops the timer so that no later tick can close a window opened by another
        ' step.
        poll.Dispose()
        Return caption
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindowWithItsDefaults()
        Using form As Form1 = Shown()
            Assert.Equal("Clairance rénale", form.Text)
            Assert.True(Find(Of RadioButton)(form, "RadioButtonHomme").Checked)
            Assert.True(Find(Of RadioButton)(form, "RadioButtonNon").Checked)
            Assert.True(Find(Of RadioButton)(form, "RadioButtonMGL").Checked)
            Assert.False(Find(Of Panel)(form, "Panel4").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CalculerGivesTheMdrdClearance()
        Using form As Form1 = Shown()
            ' With the defaults (Homme, Non, mg/l), a creatinine of 10 at age 50 gives 84,202.
            Assert.Equal("84,202", Calculate(form, "10", "50"))
        End Using
    End Sub

    <Fact>
    Public Sub CalculerAppliesTheSexAndOriginFactors()
        Using form As Form1 = Shown()
            Press(form, "RadioButtonFemme")
            ' With the same inputs, Femme gives 62,478, and Homme plus Oui gives 101,884, so each
            ' factor is seen alone against the default 84,202.
            Assert.Equal("62,478", Calculate(form, "10", "50"))
            Press(form, "RadioButtonHomme", "RadioButtonOui")
            Assert.Equal("101,884", Calculate(form, "10", "50"))
        End Using
    End Sub

    <Fact>
    Public Sub CalculerConvertsMicromolesPerLitre()
        Using form As Form1 = Shown()
            Press(form, "RadioButtonMML")
            ' Equal results pin the conversion so that 88,4 μmol/l counts as 10 mg/l.
            Assert.Equal("84,202", Calculate(form, "88,4", "50"))
        End Using
    End Sub

    <Fact>
    Public Sub CalculerWithAnEmptyFieldShowsNothing()
        Using form As Form1 = Shown()
            ' Each empty field is tried with the other one filled, and neither case may open a
            ' window or write a result.
            Assert.Null(MessageCaption(Sub() Calculate(form, "", "50")))
            Assert.Null(MessageCaption(Sub() Calculate(form, "10", "")))
            Assert.Equal("", Find(Of TextBox)(form, "TextBox3").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CalculerReportsTextThatIsNotANumber()
        Using form As Form1 = Shown()
            ' "dix" is not a number, so a window captioned "Erreur" must open and TextBox3 must
            ' stay empty.
            Assert.Equal("Erreur", MessageCaption(Sub() Calculate(form, "dix", "50")))
            Assert.Equal("", Find(Of TextBox)(form, "TextBox3").Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnitChangesTheLabelAndClearsTheResult()
        Using form As Form1 = Shown()
            ' A result is computed first so that each unit switch has something to clear.
            Calculate(form, "10", "50")
            Press(form, "RadioButtonMML")
            Assert.Equal("Créatinine sérique (μmol/l) :", Find(Of Label)(form, "label1").Text)
            Assert.Equal("", Find(Of TextBox)(form, "TextBox3").Text)
            Calculate(form, "10", "50")
            Press(form, "RadioButtonMGL")
            Assert.Equal("Créatinine sérique (mg/l) :", Find(Of Label)(form, "label1").Text)
            Assert.Equal("", Find(Of TextBox)(form, "TextBox3").Text)
        End Using
    End Sub

    <Fact>
    Public Sub KeypadFillsTheCreatinine()
        Using form As Form1 = Shown()
            Dim panel As Panel = Find(Of Panel)(form, "Panel4")
            Dim entry As TextBox = Find(Of TextBox)(form, "TextBox4")
            ' The entry is pre-filled so the test can see Button3 empty it when the panel opens.
            entry.Text = "old"
            Press(form, "Button3")
            Assert.True(panel.Visible)
            Assert.Equal("", entry.Text)
            ' Keys append in press order, and Bt_Point appends the culture's "," rather than a
            ' period.
            Press(form, "Bt_1", "Bt_2", "Bt_3", "Bt_4", "Bt_5", "Bt_6", "Bt_7", "Bt_8", "Bt_9", "Bt_0", "Bt_Point")
            Assert.Equal("1234567890,", entry.Text)
            ' Bt_C empties the entry before 1,5 is typed. Bt_Valider then copies it into textBox1
            ' only, which shows that Button3 targets the creatinine field.
            Press(form, "Bt_C", "Bt_1", "Bt_Point", "Bt_5", "Bt_Valider")
            Assert.False(panel.Visible)
            Assert.Equal("1,5", Find(Of TextBox)(form, "textBox1").Text)
            Assert.Equal("", Find(Of TextBox)(form, "TextBox2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub KeypadAnnulerChangesNoField()
        Using form As Form1 = Shown()
            ' Button3 opens the keypad for creatinine and Button4 opens it for age. After each
            ' Bt_Annuler, the typed 7 must reach neither field.
            Press(form, "Button3", "Bt_7", "Bt_Annuler", "Button4", "Bt_7", "Bt_Annuler")
            Assert.False(Find(Of Panel)(form, "Panel4").Visible)
            Assert.Equal("", Find(Of TextBox)(form, "textBox1").Text)
            Assert.Equal("", Find(Of TextBox)(form, "TextBox2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub KeypadFillsTheAge()
        Using form As Form1 = Shown()
            ' The age reads 50 rather than 950, so reopening the keypad starts from an empty
            ' entry, not from the 9 just validated.
            Press(form, "Button3", "Bt_9", "Bt_Valider", "Button4", "Bt_5", "Bt_0", "Bt_Valider")
            Assert.False(Find(Of Panel)(form, "Panel4").Visible)
            Assert.Equal("50", Find(Of TextBox)(form, "TextBox2").Text)
            Assert.Equal("9", Find(Of TextBox)(form, "textBox1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnyInputChangeClearsTheResult()
        Using form As Form1 = Shown()
            ' The changes run in order on one form, so each must differ from the state the
            ' previous one left: Homme follows Femme, Non follows Oui, and μmol/l replaces the
            ' default mg/l.
            Dim changes As Action() = {
                Sub() Find(Of TextBox)(form, "textBox1").Text = "11",
                Sub() Find(Of TextBox)(form, "TextBox2").Text = "51",
                Sub() Press(form, "RadioButtonFemme"),
                Sub() Press(form, "RadioButtonHomme"),
                Sub() Press(form, "RadioButtonOui"),
                Sub() Press(form, "RadioButtonNon"),
                Sub() Press(form, "RadioButtonMML")}
            Calculate(form, "10", "50")
            For Each change As Action In changes
                ' Recomputes from whatever the fields hold now, so every change starts from a
                ' shown result.
                Press(form, "Button2")
                Assert.NotEqual("", Find(Of TextBox)(form, "TextBox3").Text)
                change()
                Assert.Equal("", Find(Of TextBox)(form, "TextBox3").Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub FermerEndsTheProgram()
        Dim endedByFermer As Boolean
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' The timer is stopped first so the handler runs only once.
                                   timer.Stop()
                                   ' OpenForms(0) is the first form opened, which is the program's
                                   ' main window.
                                   Dim main As Form = Application.OpenForms(0)
                                   Press(main, "Button1")
                                   endedByFermer = main.IsDisposed
                                   ' Ends the run here when Fermer did not, so the test fails instead of hanging.
                                   If Not endedByFermer Then main.Close()
                               End Sub
        timer.Start()
        ' Runs the program's own entry point with no arguments. It returns only when its message
        ' loop ends, which the tick handler causes through Button1 or by closing the window.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        timer.Dispose()
        Assert.True(endedByFermer)
    End Sub

End Class
