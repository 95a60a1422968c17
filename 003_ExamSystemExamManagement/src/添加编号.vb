''' <summary>
''' Lets a user build a numbering string by clicking buttons, each of which appends one fixed
''' character to the UltraTextEditor编号 box, and hands the finished string back through the public
''' field 编号Numbers. The field is reset to an empty string when the form loads. It receives the
''' editor's text only when 完毕 is clicked, which also closes the form. Code that reads 编号Numbers
''' after the form was closed any other way therefore gets an empty string. The clear button empties
''' only the editor, never the field.
''' </summary>
Public Class 添加编号
    ''' <summary>
    ''' Public so that code holding the form instance can read the result; it holds the editor's
    ''' text only after 完毕 has been clicked, and an empty string from Load until then.
    ''' </summary>
    Public 编号Numbers As String
    ''' <summary>
    ''' Resetting here, instead of leaving the String field at its default Nothing, means a read
    ''' after the form has loaded yields "" rather than Nothing when 完毕 was never clicked.
    ''' </summary>
    Private Sub 添加编号_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        编号Numbers = ""
    End Sub
    ''' <summary>
    ''' Empties the editor so building can start over; 编号Numbers is untouched here and changes only
    ''' in the 完毕 handler.
    ''' </summary>
    Private Sub UltraButton清空_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton清空.Click
        UltraTextEditor编号.Text = ""
    End Sub
    ''' <summary>
    ''' Copies the editor text into 编号Numbers before closing, so the value is kept once the form is
    ''' gone. An empty editor also yields "" here, so the field alone cannot tell an empty
    ''' confirmation from a form closed without 完毕.
    ''' </summary>
    Private Sub UltraButton完毕_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton完毕.Click
        编号Numbers = UltraTextEditor编号.Text
        Me.Close()
    End Sub
    ''' <summary>
    ''' Every button handler is bound by its Handles clause, which needs a WithEvents control of
    ''' exactly that name on the form; renaming a button means updating its clause.
    ''' </summary>
    Private Sub UltraButton0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton0.Click
        ' Each handler appends one character to the end of the whole current text using String +,
        ' which concatenates because both operands are strings: "12" + "0" gives "120", not a sum.
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "0"
    End Sub
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "1"
    End Sub
    Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton2.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "2"
    End Sub
    Private Sub UltraButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton3.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "3"
    End Sub
    Private Sub UltraButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton4.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "4"
    End Sub
    Private Sub UltraButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton5.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "5"
    End Sub
    Private Sub UltraButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton6.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "6"
    End Sub
    Private Sub UltraButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton7.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "7"
    End Sub
    Private Sub UltraButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton8.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "8"
    End Sub

    Private Sub UltraButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton9.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "9"
    End Sub
    ''' <summary>
    ''' Chinese numeral buttons follow the same append pattern and store the character itself, so
    ''' clicking 一 then 二 gives the two-character text "一二" with no conversion to a number.
    ''' </summary>
    Private Sub UltraButton零_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton零.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "零"
    End Sub
    Private Sub UltraButton一_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton一.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "一"
    End Sub
    Private Sub UltraButton二_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton二.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "二"
    End Sub
    Private Sub UltraButton三_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton三.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "三"
    End Sub
    Private Sub UltraButton四_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton四.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "四"
    End Sub
    Private Sub UltraButton五_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton五.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "五"
    End Sub
    Private Sub UltraButton六_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton六.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "六"
    End Sub
    Private Sub UltraButton七_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton七.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "七"
    End Sub
    Private Sub UltraButton八_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton八.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "八"
    End Sub
    Private Sub UltraButton九_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton九.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "九"
    End Sub
    ''' <summary>
    ''' Circled numeral buttons ① to ⑩ each append a single character; ⑩ is one character, so it
    ''' grows the text by one, whereas clicking 1 then 0 adds two characters.
    ''' </summary>
    Private Sub UltraButtono1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtono1.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "①"
    End Sub
    Private Sub UltraButtono2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtono2.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "②"
    End Sub
    Private Sub UltraButtono3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtono3.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "③"
    End Sub
    Private Sub UltraButtono4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtono4.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "④"
    End Sub
    Private Sub UltraButtono5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtono5.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "⑤"
    End Sub
    Private Sub UltraButtono6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtono6.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "⑥"
    End Sub
    Private Sub UltraButtono7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtono7.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "⑦"
    End Sub
    Private Sub UltraButtono8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtono8.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "⑧"
    End Sub
    ''' <summary>
    ''' Appends ⑨ like its neighbours; the link to its button comes only from this Handles clause,
    ''' not from the pattern of the other control names.
    ''' </summary>
    Private Sub UltraButton09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton09.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "⑨"
    End Sub
    Private Sub UltraButtono10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtono10.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "⑩"
    End Sub
    ''' <summary>
    ''' Letter buttons A to J append upper-case Latin letters. Nothing limits how kinds are mixed or
    ''' how long the text grows, so A, 1, ① in turn gives "A1①".
    ''' </summary>
    Private Sub UltraButtonA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtonA.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "A"
    End Sub

    Private Sub UltraButtonB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtonB.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "B"
    End Sub
    Private Sub UltraButtonC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtonC.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "C"
    End Sub
    Private Sub UltraButtonD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtonD.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "D"
    End Sub
    Private Sub UltraButtonE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtonE.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "E"
    End Sub
    Private Sub UltraButtonF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtonF.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "F"
    End Sub
    Private Sub UltraButtonG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtonG.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "G"
    End Sub
    Private Sub UltraButtonH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtonH.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "H"
    End Sub
    Private Sub UltraButtonI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtonI.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "I"
    End Sub

    Private Sub UltraButtonJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButtonJ.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "J"
    End Sub
    ''' <summary>
    ''' Bracket buttons append opening and closing marks independently. No handler checks that marks
    ''' are paired, so text such as "「A" with no closing mark is accepted and passed on by 完毕
    ''' unchanged.
    ''' </summary>
    Private Sub UltraButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "「"
    End Sub

    ''' <summary>
    ''' Adds the closing mark for the one appended by UltraButton; the numbered bracket buttons do
    ''' not follow bracket order, so each mapping must be read from its Handles clause and string
    ''' literal.
    ''' </summary>
    Private Sub UltraButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton18.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "」"
    End Sub
    Private Sub UltraButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton17.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "『"
    End Sub
    Private Sub UltraButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton10.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "』"
    End Sub
    ''' <summary>
    ''' 【 is appended by UltraButton16 and its partner 】 by UltraButton15, the reverse of their
    ''' numbering.
    ''' </summary>
    Private Sub UltraButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton16.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "【"
    End Sub
    Private Sub UltraButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton15.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "】"
    End Sub
    ''' <summary>
    ''' « and » are single characters like the CJK brackets, so each click grows the text by exactly
    ''' one character.
    ''' </summary>
    Private Sub UltraButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton14.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "«"
    End Sub
    Private Sub UltraButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton13.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "»"
    End Sub
    Private Sub UltraButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton12.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "〖"
    End Sub

    ''' <summary>
    ''' Closes the pair begun by UltraButton12. Content is wrapped only if the user clicks in order
    ''' around other buttons, e.g. 〖, 3, 〗 gives "〖3〗".
    ''' </summary>
    Private Sub UltraButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton11.Click
        Me.UltraTextEditor编号.Text = Me.UltraTextEditor编号.Text + "〗"
    End Sub

End Class
