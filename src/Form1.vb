''' <summary>
''' Builds a looping CLEO cheat script from the cheat word in TextBox1, the message in TextBox2 and
''' the model in ComboBox1, writes it into Form2's text box and shows Form2 modally. Button2 opens
''' Form3 modally. Both KeyPress handlers limit typing to letters and a few control keys.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Fields are checked in order and the first empty one stops with the same error, so Form2
        ' is filled and shown only when all three have text.
        If TextBox1.Text = "" Then
            Call MsgBox("invalid", MsgBoxStyle.Critical, "caution")
        ElseIf TextBox2.Text = "" Then
            Call MsgBox("invalid", MsgBoxStyle.Critical, "caution")
        ElseIf ComboBox1.Text = "" Then
            Call MsgBox("invalid", MsgBoxStyle.Critical, "caution")
        Else
            ' The script waits each frame until the cheat text is typed, spawns the chosen model,
            ' shows the message, pauses 1000 ms and loops back.
            Form2.TextBox1.Text = "{$CLEO .cs}" & vbCrLf & vbCrLf &
            "thread 'cheat'" & vbCrLf & vbCrLf &
            ":cheat_11" & vbCrLf &
            "wait 0" & vbCrLf &
            "if" & vbCrLf &
            "0ADC: test_cheat """ + TextBox1.Text + """" & vbCrLf &
            "else_jump @cheat_11" & vbCrLf &
            "0ADD: spawn_car_with_model " + ComboBox1.Text + " like_a_cheat" & vbCrLf &
            "wait 0" & vbCrLf &
            "0ACA: show_text_box '" + TextBox2.Text + "'" & vbCrLf &
            "wait 1000" & vbCrLf &
            "jump @cheat_11"
            Form2.ShowDialog()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form3.ShowDialog()
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Keys.Back, Space and Enter equal the codes 8, 32 and 13, so typing 5 gives 53, matches
        ' nothing and is swallowed.
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))

        ' Letters, Backspace, Space and Enter pass through (the Delete key raises no KeyPress);
        ' any other key is swallowed by marking it handled.
        If (e.KeyChar Like "[A-Za-z]") OrElse (KeyAscii = Keys.Back) _
        OrElse (KeyAscii = Keys.Space) OrElse (KeyAscii = Keys.Enter) Then
            KeyAscii = 0
        End If
        e.Handled = (KeyAscii <> 0)
    End Sub

    Private Sub TextBox2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))

        If (e.KeyChar Like "[A-Za-z]") OrElse (KeyAscii = Keys.Back) _
        OrElse (KeyAscii = Keys.Space) OrElse (KeyAscii = Keys.Enter) Then
            KeyAscii = 0
        End If
        e.Handled = (KeyAscii <> 0)
    End Sub
End Class
