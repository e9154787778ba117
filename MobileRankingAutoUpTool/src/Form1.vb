Option Explicit On

Imports OWCommon.DebugUtil

''' <summary>
''' The main window: shows the ReadMe text, and 設定変更 opens the settings dialog (Form2), which
''' switches these controls back on through OnOff(True) after OK.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.TextBox1.Text = My.Resources.ReadMe
        Catch ex As Exception
            CatchException(ex, True)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' A new dialog each time, so that its Load shows the values stored now.
            Using dialog As New Form2
                dialog.ShowDialog(Me)
            End Using
        Catch ex As Exception
            CatchException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Switches the main window's own controls on or off.
    ''' </summary>
    Public Sub OnOff(ByVal isOn As Boolean)
        For Each control As System.Windows.Forms.Control In Me.Controls
            control.Enabled = isOn
        Next
    End Sub
End Class
