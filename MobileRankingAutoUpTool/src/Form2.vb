Option Explicit On

Imports OWCommon.DebugUtil

''' <summary>
''' Shows the per-user settings in the controls on load. OK copies them back, saves them, calls
''' Form1.OnOff(True) and closes; Cancel only closes, so any edits are lost. Every exception goes to
''' CatchException.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The controls accept only 1 to 1000000, so CInt always fits an Integer.
            My.Settings.SleepTime = CInt(NumericUpDown3.Value)
            My.Settings.TimeOutTime = CInt(NumericUpDown1.Value)
            My.Settings.ShowErrorMessage = CheckBox4.Checked
            My.Settings.DebugMode = CheckBox6.Checked
            My.Settings.IsTimeoutClose = CheckBox1.Checked

            ' Saved immediately rather than left to the save on application shutdown.
            My.Settings.Save()

            Form1.OnOff(True)

            Me.Close()
        Catch ex As Exception
            CatchException(ex, True)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception
            CatchException(ex, True)
        End Try
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A stored value outside 1 to 1000000 makes the Value setter throw, and the controls
            ' after it keep their designer defaults.
            Me.NumericUpDown3.Value = My.Settings.SleepTime
            Me.NumericUpDown1.Value = My.Settings.TimeOutTime
            Me.CheckBox4.Checked = My.Settings.ShowErrorMessage
            Me.CheckBox6.Checked = My.Settings.DebugMode
            Me.CheckBox1.Checked = My.Settings.IsTimeoutClose
        Catch ex As Exception
            CatchException(ex, True)
        End Try
    End Sub
End Class
