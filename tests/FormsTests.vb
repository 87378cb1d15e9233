Imports System.Reflection
Imports Xunit
Imports CleoSpawnerMaker.My

''' <summary>
''' Drives the forms end to end under xUnit. Each test first arms a timer through OnNextTick and
''' then clicks a button that blocks in a modal loop. The timer tick inspects or acts on the open
''' windows there, and afterwards the test asserts on what it captured. Generate fills Form1 and
''' presses Button1 for three of the tests. All tests share MyProject's default form instances, so
''' state left by one call carries over to the next.
''' </summary>
Public Class FormsTests
    ' Runs the action from the message loop of the window that the next click opens, then closes
    ' whatever modal window is still open, so that a broken job fails instead of hanging.
    Private Shared Sub OnNextTick(action As Action)
        ' A WinForms timer ticks on the UI thread, so it fires inside the modal loop that the
        ' following click enters. The 300 ms delay gives that window time to appear.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   ' Stopping first makes the tick run only once, even if the
                                   ' action itself blocks.
                                   timer.Stop()
                                   action()
                                   ' ToList takes a snapshot, because closing a form removes it
                                   ' from OpenForms while the loop is running.
                                   For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If open.Modal AndAlso open.Visible Then open.Close()
                                   Next
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub MainFormIsForm1WithTitleAndSortedVehicles()
        Dim shown As Form() = Nothing
        OnNextTick(Sub()
                       ' Captured inside the tick because the forms are closed by the time Run
                       ' returns. Filtering on Visible leaves out hidden default instances.
                       shown = Application.OpenForms.Cast(Of Form).Where(Function(open) open.Visible).ToArray()
                       For Each open In shown
                           open.Close()
                       Next
                   End Sub)
        ' Run blocks until the main form closes, and the tick is what closes it.
        MyProject.Application.Run(New String() {})
        Dim mainForm = Assert.IsType(Of Form1)(Assert.Single(shown))
        Assert.Equal("Cleo Spawner Maker", mainForm.Text)
        Dim vehicles = mainForm.ComboBox1.Items.Cast(Of String).ToArray()
        Assert.Contains("#ZR350", vehicles)
        ' Comparing against a sorted copy, element by element, proves the list is already in
        ' OrderBy's default string order.
        Assert.Equal(vehicles.OrderBy(Function(v) v).ToArray(), vehicles)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxAndOkClosesIt()
        Dim opened As Boolean
        ' PerformClick does nothing on a control that cannot be selected, so Form1 must be visible
        ' first.
        MyProject.Forms.Form1.Show()
        OnNextTick(Sub()
                       opened = MyProject.Forms.Form3.Visible AndAlso MyProject.Forms.Form3.Modal
                       MyProject.Forms.Form3.Button1.PerformClick()
                   End Sub)
        ' Blocks in ShowDialog until the tick clicks OK. If Button1 left the dialog open, the
        ' tick's Close would make DialogResult Cancel.
        MyProject.Forms.Form1.Button2.PerformClick()
        Assert.True(opened)
        Assert.Equal(DialogResult.OK, MyProject.Forms.Form3.DialogResult)
        Assert.False(MyProject.Forms.Form3.Visible)
    End Sub

    ' Fills Form1 as a user would and presses Generate; returns the modal window that opened,
    ' after running inWindow while it was open.
    Private Shared Function Generate(vehicle As String, cheat As String, message As String, Optional inWindow As Action = Nothing) As Form
        Dim opened As Form = Nothing
        With MyProject.Forms.Form1
            .Show()
            ' IndexOf gives -1 for a vehicle not in the list, such as "", and that clears the
            ' selection.
            .ComboBox1.SelectedIndex = .ComboBox1.Items.IndexOf(vehicle)
            .TextBox1.Text = cheat
            .TextBox2.Text = message
            OnNextTick(Sub()
                           ' Stays Nothing if no modal window opened.
                           opened = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(open) open.Modal AndAlso open.Visible)
                           inWindow?.Invoke()
                       End Sub)
            .Button1.PerformClick()
        End With
        Return opened
    End Function

    <Fact>
    Public Sub GenerateOpensTheCodeWindowWithTheWholeScript()
        ' Same checks that it is the default Form2 instance, not another Form2.
        Assert.Same(MyProject.Forms.Form2, Generate("#BUS", "givebus", "Bus here"))
        Assert.Equal(String.Join(vbCrLf, "{$CLEO .cs}", "", "thread 'cheat'", "", ":cheat_11", "wait 0", "if",
                                 "0ADC: test_cheat ""givebus""", "else_jump @cheat_11",
                                 "0ADD: spawn_car_with_model #BUS like_a_cheat", "wait 0",
                                 "0ACA: show_text_box 'Bus here'", "wait 1000", "jump @cheat_11"),
                     MyProject.Forms.Form2.TextBox1.Text)
    End Sub

    <Theory>
    <InlineData("", "givebus", "Bus here")>
    <InlineData("#BUS", "", "Bus here")>
    <InlineData("#BUS", "givebus", "")>
    Public Sub AnEmptyFieldShowsTheCautionMessageAndNoCodeWindow(vehicle As String, cheat As String, message As String)
        ' Each case empties exactly one field.
        Dim opened = Generate(vehicle, cheat, message)
        Assert.IsNotType(Of Form2)(opened)
        ' A MessageBox shows up in OpenForms as a modal form whose Text is its caption.
        Assert.Equal("caution", opened.Text)
    End Sub

    <Fact>
    Public Sub CopyPutsTheWholeScriptOnTheClipboardAndClearsTheSelection()
        Dim copied As String = Nothing, selected As Integer = -1
        ' Seeding a different value means a copy that never happened cannot pass.
        Clipboard.SetText("before")
        Generate("#BUS", "givebus", "Bus here", Sub()
                                                     MyProject.Forms.Form2.CopyToolStripMenuItem.PerformClick()
                                                     copied = Clipboard.GetText()
                                                     selected = MyProject.Forms.Form2.TextBox1.SelectionLength
                                                 End Sub)
        Assert.Equal(MyProject.Forms.Form2.TextBox1.Text, copied)
        Assert.Equal(0, selected)
    End Sub

    <Fact>
    Public Sub CheatAndMessageBoxesLetLettersPassAndSwallowDigitsCommasAndPeriods()
        ' OnKeyPress is protected, so reflection raises KeyPress without a real keystroke. The
        ' handlers then set Handled on the same args object that the test checks.
        Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each box In {MyProject.Forms.Form1.TextBox1, MyProject.Forms.Form1.TextBox2}
            Dim letter As New KeyPressEventArgs("g"c)
            onKeyPress.Invoke(box, {letter})
            Assert.False(letter.Handled)
            For Each other In "7,."
                Dim swallowed As New KeyPressEventArgs(other)
                onKeyPress.Invoke(box, {swallowed})
                Assert.True(swallowed.Handled, "'" & other & "' passed")
            Next
        Next
    End Sub
End Class
