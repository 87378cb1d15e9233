Imports System.Reflection
Imports Xunit
Imports CleoSpawnerMaker.My

Public Class FormsTests
    ' Runs the action from the message loop of the window that the next click opens, then closes
    ' whatever modal window is still open, so that a broken job fails instead of hanging.
    Private Shared Sub OnNextTick(action As Action)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   action()
                                   For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If open.Modal AndAlso open.Visible Then open.Close()
                                   Next
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub MainFormIsForm1WithTitleAndSortedVehicles()
        Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance
        GetType(MyApplication).GetMethod("OnCreateMainForm", Hidden).Invoke(MyProject.Application, Nothing)
        Dim mainForm = Assert.IsType(Of Form1)(GetType(MyApplication).GetProperty("MainForm", Hidden).GetValue(MyProject.Application))
        mainForm.Show()
        Assert.Equal("Cleo Spawner Maker", mainForm.Text)
        Dim vehicles = mainForm.ComboBox1.Items.Cast(Of String).ToArray()
        Assert.Contains("#ZR350", vehicles)
        Assert.Equal(vehicles.OrderBy(Function(v) v).ToArray(), vehicles)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxAndOkClosesIt()
        Dim opened As Boolean
        MyProject.Forms.Form1.Show()
        OnNextTick(Sub()
                       opened = MyProject.Forms.Form3.Visible AndAlso MyProject.Forms.Form3.Modal
                       MyProject.Forms.Form3.Button1.PerformClick()
                   End Sub)
        MyProject.Forms.Form1.Button2.PerformClick()
        Assert.True(opened)
        Assert.Equal(DialogResult.OK, MyProject.Forms.Form3.DialogResult)
        Assert.False(MyProject.Forms.Form3.Visible)
    End Sub
End Class
