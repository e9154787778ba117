Option Explicit On

Namespace Global.OWCommon

    ''' <summary>
    ''' Reports an exception that a handler caught: in an error message box when isShowMessage is
    ''' True, else to Trace.
    ''' </summary>
    Public Module DebugUtil

        Public Sub CatchException(ByVal ex As Exception, ByVal isShowMessage As Boolean)
            If isShowMessage Then
                System.Windows.Forms.MessageBox.Show(ex.Message, "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            Else
                Trace.WriteLine(ex.Message)
            End If
        End Sub
    End Module
End Namespace
