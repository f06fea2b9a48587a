' Three click handlers build a charge: Button1 puts a fixed amount in money for the checked
' option, Button2 turns ye and months into a month total in use, and Button3 copies both into
' TextBox2 and TextBox3 and puts 262.5 per month in TextBox4. Button3 reads the fields the first
' two fill, so they must run first.
Option Explicit On

Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks run in the order ka, twoWire, ftth, so if several are checked the first one wins
        ' and the rest are cleared; twoWire and ftth together give 37800.
        If ka.Checked = False And twoWire.Checked = False And ftth.Checked = False Then
            MessageBox.Show("ご利用の種類が選択されていません。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        ElseIf ka.Checked = True Then
            twoWire.Checked = False
            ftth.Checked = False
            money.Text = ""
            money.Text = "37800"
        ElseIf twoWire.Checked = True Then
            ka.Checked = False
            ftth.Checked = False
            money.Text = ""
            money.Text = "37800"
        ElseIf ftth.Checked = True Then
            ka.Checked = False
            twoWire.Checked = False
            money.Text = ""
            money.Text = "53550"
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = ""
        If Not IsNumeric(ye.Text) Or Not IsNumeric(months.Text) Then
            MessageBox.Show("利用期間を入力してください。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            ' Years become months here, then the extra months are added, so 2 years 3 months give
            ' 27. Text that isn't a number gets the message above.
            TextBox1.Text = CDbl(ye.Text) * 12
            use.Text = CDbl(TextBox1.Text) + CDbl(months.Text)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Not IsNumeric(use.Text) Or money.Text = "" Then
            MsgBox("入力されていない項目があります。")
        Else
            TextBox2.Text = money.Text
            TextBox3.Text = use.Text
            ' With use at 27 this shows 7087.5, and it is kept apart from money.
            TextBox4.Text = 262.5 * CDbl(use.Text)
        End If
    End Sub
End Class
