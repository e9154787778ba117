Imports System.Windows.Forms
Imports Xunit
Imports MobileRankingAutoUpTool.My

''' <summary>
''' The program started, and its settings changed from the main window, as the program joins its
''' forms. Every dialog and message box is answered from a timer on the UI loop, so that no test
''' waits on one.
''' </summary>
Public Class ProgramTests

    ''' Calls answer on each tick until it returns True.
    Private Shared Sub OnEachTick(ByVal answer As Func(Of Boolean))
        ' A Windows Forms timer ticks on the UI message loop, so answer also runs inside a modal
        ' loop such as ShowDialog's, while the code that opened the dialog is still blocked.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' Disposing the timer stops it, so answer runs no more once it
                                   ' reports success.
                                   If answer() Then timer.Dispose()
                               End Sub
        timer.Start()
    End Sub

    Private Shared Function OpenForm(Of T As Form)() As T
        ' Only visible forms count, so one that has been closed or hidden is skipped; while none
        ' is open this returns Nothing and the caller waits for a later tick.
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
    End Function

    ''' Opens the settings dialog with the main window's 設定変更; answer runs on it once it shows.
    Private Shared Sub ChangeSettings(ByVal answer As Action(Of Form2))
        ' The timer must start before the click, because PerformClick blocks in ShowDialog until
        ' the dialog closes; ChangeSettings therefore returns only after answer has closed it.
        OnEachTick(Function()
                       Dim dialog = OpenForm(Of Form2)()
                       If dialog IsNot Nothing Then answer(dialog)
                       Return dialog IsNot Nothing
                   End Function)
        ' This is the default instance, the same one the assertions later read.
        Dim main = MyProject.Forms.Form1
        main.Show()
        main.Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' The order matches Stored, so the two arrays compare element by element; the numeric values
    ''' are Decimal, which is why Stored converts with CDec.
    ''' </summary>
    Private Shared Function Shown(ByVal dialog As Form2) As Object()
        Return {dialog.NumericUpDown3.Value, dialog.NumericUpDown1.Value, dialog.CheckBox4.Checked, dialog.CheckBox6.Checked, dialog.CheckBox1.Checked}
    End Function

    Private Shared Function Stored() As Object()
        ' Reload drops in-memory changes and rereads what was saved, so the result shows only
        ' values that really were stored.
        MySettings.Default.Reload()
        Return {CDec(MySettings.Default.SleepTime), CDec(MySettings.Default.TimeOutTime), MySettings.Default.ShowErrorMessage, MySettings.Default.DebugMode, MySettings.Default.IsTimeoutClose}
    End Function

    <Fact>
    Public Sub StartOpensMainWindowWithReadMe()
        Dim isMain As Boolean, text As String = Nothing
        OnEachTick(Function()
                       Dim main = OpenForm(Of Form1)()
                       If main Is Nothing Then Return False
                       isMain = main Is MyProject.Forms.Form1
                       text = main.TextBox1.Text
                       main.Close()
                       Return True
                   End Function)
        ' Application.Run shows the startup form and pumps messages until that form closes, which
        ' the tick above does.
        MyProject.Application.Run(New String() {})
        Assert.True(isMain)
        Assert.Contains("設定変更", text)
        Assert.Equal(Global.MobileRankingAutoUpTool.My.Resources.ReadMe, text)
    End Sub

    <Fact>
    Public Sub SettingsDialogShowsStoredValues()
        ' Reset restores the defaults, so the expected values are 1, 30 and three True.
        MySettings.Default.Reset()
        Dim values As Object() = Nothing
        ChangeSettings(Sub(dialog)
                           values = Shown(dialog)
                           dialog.Button2.PerformClick()
                       End Sub)
        Assert.Equal(New Object() {1D, 30D, True, True, True}, values)
    End Sub

    <Fact>
    Public Sub OkSavesSwitchesMainWindowOnAndCloses()
        MySettings.Default.Reset()
        Dim dialogLeft As Form2 = Nothing
        ChangeSettings(Sub(dialog)
                           dialogLeft = dialog
                           ' Turning the main window's controls off first lets the assertion show
                           ' that OK switched them back on.
                           MyProject.Forms.Form1.TextBox1.Enabled = False
                           MyProject.Forms.Form1.Button1.Enabled = False
                           dialog.NumericUpDown3.Value = 250
                           dialog.NumericUpDown1.Value = 45
                           dialog.CheckBox4.Checked = False
                           dialog.CheckBox6.Checked = False
                           dialog.CheckBox1.Checked = False
                           dialog.Button1.PerformClick()
                       End Sub)
        ' The dialog is kept because ChangeSettings returns only after it has closed.
        Assert.False(dialogLeft.Visible)
        Assert.True(MyProject.Forms.Form1.TextBox1.Enabled AndAlso MyProject.Forms.Form1.Button1.Enabled)
        Assert.Equal(New Object() {250D, 45D, False, False, False}, Stored())
        ' Reset again so the saved values do not carry over to other tests.
        MySettings.Default.Reset()
    End Sub

    <Fact>
    Public Sub CancelClosesAndSavesNothing()
        MySettings.Default.Reset()
        Dim dialogLeft As Form2 = Nothing
        ChangeSettings(Sub(dialog)
                           dialogLeft = dialog
                           dialog.NumericUpDown3.Value = 250
                           dialog.CheckBox4.Checked = False
                           dialog.Button2.PerformClick()
                       End Sub)
        Assert.False(dialogLeft.Visible)
        Assert.Equal(New Object() {1D, 30D, True, True, True}, Stored())
    End Sub

    <Fact>
    Public Sub StoredValueOutOfRangeIsReportedAndDialogGoesOn()
        MySettings.Default.Reset()
        ' A stored 0 is rejected when the dialog loads it, which raises the error box this test
        ' expects.
        MySettings.Default.SleepTime = 0
        Dim caption As String = Nothing, values As Object() = Nothing
        OnEachTick(Function()
                       ' The box is found by the caption CatchException gives it, and this timer
                       ' is started before the dialog opens so it already runs during the dialog's
                       ' Load.
                       Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "エラー")
                       If box IsNot Nothing Then
                           caption = box.Text
                           box.Close()
                       End If
                       Return box IsNot Nothing
                   End Function)
        ChangeSettings(Sub(dialog)
                           values = Shown(dialog)
                           dialog.Button2.PerformClick()
                       End Sub)
        ' Reset comes before the assertions, so a failing assertion still leaves the defaults
        ' stored.
        MySettings.Default.Reset()
        Assert.Equal("エラー", caption)
        Assert.Equal(New Object() {1000D, 1000D, False, False, False}, values)
    End Sub
End Class
