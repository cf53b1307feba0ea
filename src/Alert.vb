''' <summary>
''' Alert form that puts the initial focus on its Cancel button when it loads, so a stray Enter
''' press goes to Cancel; the OK and Cancel click handlers both just close the form.
''' </summary>
Public Class Alert

    Private Sub Alert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Focus on Cancel button
        cmdCancel.Focus()
    End Sub


    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub


    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
