' Shows a message dialog whose title, four text lines and button layout come from shared globals
' set before it opens; pressing either button plays a sound, records the choice in gMsgFlg and
' closes the form.
Option Explicit On
Option Strict On

Public Class fMsgbox

    Private Sub GcShapeButton1_Click(sender As Object, e As EventArgs) Handles GcShapeButton1.Click
        mデジそろ.PlaySound(My.Resources.sousa)
        ' The first button stores 1 and the second stores 0, so gMsgFlg holds the choice after the
        ' form closes.
        gMsgFlg = 1
        Me.Close()
    End Sub

    Private Sub GcShapeButton2_Click(sender As Object, e As EventArgs) Handles GcShapeButton2.Click
        mデジそろ.PlaySound(My.Resources.sousa)
        gMsgFlg = 0
        Me.Close()
    End Sub

    Private Sub fMsgbox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Kind 0 shows both buttons and kind 1 hides the second; any other value leaves the labels
        ' and buttons as the designer set them.
        Select Case gMsgKbn
            Case 0
                GcLabelTitle.Text = gMsgT
                GcLabel1.Text = gMsg1
                GcLabel2.Text = gMsg2
                GcLabel3.Text = gMsg3
                GcLabel4.Text = gMsg4
                GcShapeButton1.Visible = True
                GcShapeButton2.Visible = True

            Case 1
                GcLabelTitle.Text = gMsgT
                GcLabel1.Text = gMsg1
                GcLabel2.Text = gMsg2
                GcLabel3.Text = gMsg3
                GcLabel4.Text = gMsg4
                GcShapeButton1.Visible = True
                GcShapeButton2.Visible = False

        End Select

    End Sub

End Class
