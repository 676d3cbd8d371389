''' <summary>
''' Checks what each click in Kalk_AS opens or selects: Click raises a control's Click, and Opened
''' catches the form that opens, reports whether it is modal and closes it once its message loop is
''' idle. Each test builds and disposes its own Kalk_AS. The last two tests open the same dialog
''' twice from one window, so the second opening sees whatever the first whileOpen left behind.
''' </summary>
Public Class MainWindowTests
    ''' <summary>
    ''' Single throws unless exactly one control on TabPage2 has this caption, so a renamed or
    ''' duplicated button fails the test here.
    ''' </summary>
    Private Shared Function Button(main As Kalk_AS, text As String) As Control
        Return main.TabPage2.Controls.Cast(Of Control)().Single(Function(c) c.Text = text)
    End Function

    <Fact>
    Public Sub TheProjectPictureShowsABASProjectModally()
        Using main As New Kalk_AS()
            Dim shown = Opened(Sub() Click(main.PictureBox1))
            Assert.IsType(Of ABAS_prj)(shown.Form)
            Assert.True(shown.Modal)
        End Using
    End Sub

    <Fact>
    Public Sub TheStepArrowsSelectTheSecondAndThirdTab()
        Using main As New Kalk_AS()
            Click(main.PictureBox2)
            Assert.Equal("Step 2: Ausstattung", main.TabControl1.SelectedTab.Text)
            Click(main.PictureBox3)
            ' The third tab's caption ends in a space, and Equal compares the text exactly.
            Assert.Equal("Step 3: Spezifikum ", main.TabControl1.SelectedTab.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("Arbeitsschritte", GetType(Arbeitsschritte))>
    <InlineData("Sicherheits -Ausrüstung", GetType(SafG))>
    <InlineData("Werkzeug", GetType(Wkz))>
    Public Sub EachDataMaintenanceButtonShowsItsDialogModally(text As String, dialog As Type)
        Using main As New Kalk_AS()
            Dim shown = Opened(Sub() Click(Button(main, text)))
            Assert.IsType(dialog, shown.Form)
            Assert.True(shown.Modal)
        End Using
    End Sub

    <Fact>
    Public Sub KalkShowsTheCalculationModallyAndKeepsWhatWasEntered()
        Using main As New Kalk_AS()
            Dim first = Opened(Sub() Click(main.PictureBox5),
                               Sub(form)
                                   ' Index 2 is the third item; the later opening must show it
                                   ' checked and the text kept, which passes only where Kalk_AS
                                   ' keeps the dialog's state between openings.
                                   DirectCast(form, Kalulation_finalmask).CheckedListBox1.SetItemChecked(2, True)
                                   form.Controls.Find("textBox2", True)(0).Text = "Werkzeug fehlt"
                               End Sub)
            Assert.IsType(Of Kalulation_finalmask)(first.Form)
            Assert.True(first.Modal)
            ' Filled from inside whileOpen, since Opened closes the form before it returns.
            Dim checkedItems As Integer() = Nothing
            Dim errors As String = Nothing
            Opened(Sub() Click(main.PictureBox5),
                   Sub(form)
                       checkedItems = DirectCast(form, Kalulation_finalmask).CheckedListBox1.CheckedIndices.Cast(Of Integer)().ToArray()
                       errors = form.Controls.Find("textBox2", True)(0).Text
                   End Sub)
            Assert.Equal({2}, checkedItems)
            Assert.Equal("Werkzeug fehlt", errors)
        End Using
    End Sub

    <Fact>
    Public Sub ArbeitsschritteKeepsWhatWasEntered()
        Using main As New Kalk_AS()
            Opened(Sub() Click(Button(main, "Arbeitsschritte")),
                   Sub(form) form.Controls.Find("textBox2", True)(0).Text = "Lager tauschen")
            Dim description As String = Nothing
            Opened(Sub() Click(Button(main, "Arbeitsschritte")),
                   Sub(form) description = form.Controls.Find("textBox2", True)(0).Text)
            Assert.Equal("Lager tauschen", description)
        End Using
    End Sub
End Class
