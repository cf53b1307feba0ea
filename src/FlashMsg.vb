''' <summary>
''' Form that puts sMsg into lblMsg when it loads, then on activation calls Wait with iDelay (800
''' unless set otherwise) and closes itself, so callers set sMsg before showing it.
''' </summary>
Public Class FlashMsg

    Public sMsg As String
    Public bErr As Boolean
    Public bCaution As Boolean
    Public iDelay As Integer = 800
    Private Sub FlashMsg_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Wait(iDelay)
        Me.Close()
    End Sub

    Private Sub FlashMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lblMsg.Text = sMsg
        If bErr Then
        ElseIf bCaution Then
        End If
    End Sub
End Class
