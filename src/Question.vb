''' <summary>
''' Yes/no dialog: each button records the answer in bYes and closes the form, so callers read bYes
''' afterwards.
''' </summary>
Public Class Question
    ''' <summary>
    ''' Stays False, its default, if a new form is closed without either button.
    ''' </summary>
    Public bYes As Boolean
    Public bCaution As Boolean
    Private Sub cmdYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYes.Click
        bYes = True
        Me.Close()
    End Sub

    Private Sub cmdNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNo.Click
        bYes = False
        Me.Close()
    End Sub

    Private Sub Question_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
