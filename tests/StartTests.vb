<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program through its assembly's entry point with no arguments and checks the first
''' window it shows: its title, its five tab captions in order, the first tab selected and the sizes
''' of two pictures.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub TheStartOpensKalkASOnItsFirstTabWithFiveTabsAndBothPictures()
        Dim tabs As New List(Of String)
        Dim selected As String = Nothing
        Dim pictures As New List(Of Drawing.Size)
        ' Invoking the entry point runs the real start-up; Opened closes the shown form when idle,
        ' which lets Invoke return.
        Dim start = GetType(Kalk_AS).Assembly.EntryPoint
        Dim shown = Opened(Sub() start.Invoke(Nothing, {New String() {}}),
                           Sub(form)
                               Dim main = DirectCast(form, Kalk_AS)
                               For Each page As TabPage In main.TabControl1.TabPages
                                   tabs.Add(page.Text)
                               Next
                               selected = main.TabControl1.SelectedTab.Text
                               ' Sizes are read inside whileOpen, before Opened closes the form.
                               pictures.Add(main.PictureBox1.Image.Size)
                               pictures.Add(main.PictureBox5.Image.Size)
                           End Sub)
        Assert.IsType(Of Kalk_AS)(shown.Form)
        Assert.Equal("Kalk_AS", shown.Form.Text)
        Assert.Equal({"Step 1: Projektdaten", "Step 2: Ausstattung", "Step 3: Spezifikum ", "Step 4: Arbeitskräfte", "Datenwartung"}, tabs)
        Assert.Equal("Step 1: Projektdaten", selected)
        Assert.Equal({New Drawing.Size(50, 50), New Drawing.Size(30, 30)}, pictures)
    End Sub
End Class
