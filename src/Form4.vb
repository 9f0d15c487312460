' Lets the user build a time range by marking one of two hour labels as the target, then resting
' the pointer on one of twelve hour buttons to write that hour into it. Which label is the target
' is kept only in its ForeColor: red means selected, and Label1_Click and Label9_Click each turn
' the other label black. The AM and PM buttons set a single period in Label4 that applies to the
' whole range. Label5 formats the range into a text box on Form2 and hides this form, while Label6
' hides it without writing anything.
Imports Guna.UI2.WinForms

Public Class Form4

    Private Sub Guna2CircleButton1_Click(sender As Object, e As EventArgs) Handles Guna2CircleButton1.Click

    End Sub

    ''' <summary>
    ''' Hides instead of closing, so the form instance keeps its control values if it is shown
    ''' again.
    ''' </summary>
    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Red here is only a hover cue; the hour handlers test the ForeColor of Label1 and Label9, not
    ''' of this label.
    ''' </summary>
    Private Sub Label6_MouseHover(sender As Object, e As EventArgs) Handles Label6.MouseHover
        Label6.ForeColor = Color.Red

    End Sub

    Private Sub Label6_MouseLeave(sender As Object, e As EventArgs) Handles Label6.MouseLeave
        Label6.ForeColor = Color.Black
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

        ' Writes into Form2's text box through the Visual Basic default form instance, replacing
        ' its current text. The period is lowercased and appended once at the end; for example,
        ' Label1 "9", Guna2TextBox1 "30", Label9 "11", Guna2TextBox2 "00" and Label4 "PM" give "9
        ' : 30 - 11 : 00 pm". Nothing is checked first, so empty text boxes give "9 :  - 11 :
        ' pm".
        Form2.Guna2TextBox2.Text = Label1.Text & " : " & Guna2TextBox1.Text & " - " & Label9.Text & " : " & Guna2TextBox2.Text & " " & Label4.Text.ToLower

        Me.Hide()
    End Sub

    Private Sub Label5_MouseHover(sender As Object, e As EventArgs) Handles Label5.MouseHover
        Label5.ForeColor = Color.Green
    End Sub

    Private Sub Label5_MouseLeave(sender As Object, e As EventArgs) Handles Label5.MouseLeave
        Label5.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Marks AM by filling this button and turning the PM button white, so only one of the two
    ''' looks selected; Label4 holds the period that Label5_Click reads.
    ''' </summary>
    Private Sub Guna2CircleButton2_Click(sender As Object, e As EventArgs) Handles Guna2CircleButton2.Click
        'AM
        Guna2CircleButton2.FillColor = Color.LightCyan
        If Guna2CircleButton2.FillColor = Color.LightCyan Then
            Guna2CircleButton3.FillColor = Color.White
            Label4.Text = "AM"
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the AM handler: fills the PM button, whitens the AM button and stores "PM" in
    ''' Label4, so whichever of the two was clicked last wins.
    ''' </summary>
    Private Sub Guna2CircleButton3_Click(sender As Object, e As EventArgs) Handles Guna2CircleButton3.Click
        'PM

        Guna2CircleButton3.FillColor = Color.LightCyan
        If Guna2CircleButton3.FillColor = Color.LightCyan Then
            Guna2CircleButton2.FillColor = Color.White
            Label4.Text = "PM"
        End If
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''hours''''''''''''''''''''''''''''

    Private Sub Guna2CircleButton4_MouseHover(sender As Object, e As EventArgs) Handles Guna2CircleButton4.MouseHover
        ' Every hour button follows this pattern: hovering colours the button orange and writes
        ' its hour into whichever of Label1 or Label9 is red. Label1 is tested first; if neither
        ' is red, as before either label has been clicked, only the colour changes. The hour is
        ' picked by hovering, not clicking, so the last button the pointer rests on is the one
        ' kept.
        Guna2CircleButton4.ForeColor = Color.Orange
        If Label1.ForeColor = Color.Red Then
            Label1.Text = "12"
        ElseIf Label9.ForeColor = Color.Red Then
            Label9.Text = "12"

        End If
    End Sub

    ''' <summary>
    ''' Same as the 12 button but writes "11"; the button numbers do not follow hour order, e.g.
    ''' Guna2CircleButton5 sets 6 and Guna2CircleButton15 sets 5.
    ''' </summary>
    Private Sub Guna2CircleButton6_MouseHover(sender As Object, e As EventArgs) Handles Guna2CircleButton6.MouseHover
        Guna2CircleButton6.ForeColor = Color.Orange
        If Label1.ForeColor = Color.Red Then
            Label1.Text = "11"
        ElseIf Label9.ForeColor = Color.Red Then
            Label9.Text = "11"
        End If
    End Sub

    ''' <summary>
    ''' Restores the text colour when the pointer leaves; the hour written on hover stays in the
    ''' label.
    ''' </summary>
    Private Sub Guna2CircleButton4_MouseLeave(sender As Object, e As EventArgs) Handles Guna2CircleButton4.MouseLeave
        Guna2CircleButton4.ForeColor = Color.Black
    End Sub

    Private Sub Guna2CircleButton6_MouseLeave(sender As Object, e As EventArgs) Handles Guna2CircleButton6.MouseLeave
        Guna2CircleButton6.ForeColor = Color.Black
    End Sub

    Private Sub Guna2CircleButton7_MouseHover(sender As Object, e As EventArgs) Handles Guna2CircleButton7.MouseHover
        Guna2CircleButton7.ForeColor = Color.Orange
        If Label1.ForeColor = Color.Red Then
            Label1.Text = "10"
        ElseIf Label9.ForeColor = Color.Red Then
            Label9.Text = "10"
        End If
    End Sub

    Private Sub Guna2CircleButton7_MouseLeave(sender As Object, e As EventArgs) Handles Guna2CircleButton7.MouseLeave
        Guna2CircleButton7.ForeColor = Color.Black
    End Sub

    Private Sub Guna2CircleButton8_MouseHover(sender As Object, e As EventArgs) Handles Guna2CircleButton8.MouseHover
        Guna2CircleButton8.ForeColor = Color.Orange
        If Label1.ForeColor = Color.Red Then
            Label1.Text = "9"
        ElseIf Label9.ForeColor = Color.Red Then
            Label9.Text = "9"
        End If


    End Sub

    Private Sub Guna2CircleButton8_MouseLeave(sender As Object, e As EventArgs) Handles Guna2CircleButton8.MouseLeave
        Guna2CircleButton8.ForeColor = Color.Black
    End Sub

    Private Sub Guna2CircleButton9_MouseHover(sender As Object, e As EventArgs) Handles Guna2CircleButton9.MouseHover
        Guna2CircleButton9.ForeColor = Color.Orange
        If Label1.ForeColor = Color.Red Then
            Label1.Text = "8"
        ElseIf Label9.ForeColor = Color.Red Then
            Label9.Text = "8"

        End If

    End Sub

    Private Sub Guna2CircleButton9_MouseLeave(sender As Object, e As EventArgs) Handles Guna2CircleButton9.MouseLeave
        Guna2CircleButton9.ForeColor = Color.Black
    End Sub

    Private Sub Guna2CircleButton10_MouseHover(sender As Object, e As EventArgs) Handles Guna2CircleButton10.MouseHover
        Guna2CircleButton10.ForeColor = Color.Orange
        If Label1.ForeColor = Color.Red Then
            Label1.Text = "7"
        ElseIf Label9.ForeColor = Color.Red Then
            Label9.Text = "7"

        End If
    End Sub

    Private Sub Guna2CircleButton10_MouseLeave(sender As Object, e As EventArgs) Handles Guna2CircleButton10.MouseLeave
        Guna2CircleButton10.ForeColor = Color.Black
    End Sub

    Private Sub Guna2CircleButton5_MouseHover(sender As Object, e As EventArgs) Handles Guna2CircleButton5.MouseHover
        Guna2CircleButton5.ForeColor = Color.Orange
        If Label1.ForeColor = Color.Red Then
            Label1.Text = "6"
        ElseIf Label9.ForeColor = Color.Red Then
            Label9.Text = "6"

        End If
    End Sub

    Private Sub Guna2CircleButton5_MouseLeave(sender As Object, e As EventArgs) Handles Guna2CircleButton5.MouseLeave
        Guna2CircleButton5.ForeColor = Color.Black
    End Sub

    Private Sub Guna2CircleButton15_MouseHover(sender As Object, e As EventArgs) Handles Guna2CircleButton15.MouseHover
        Guna2CircleButton15.ForeColor = Color.Orange
        If Label1.ForeColor = Color.Red Then
            Label1.Text = "5"
        ElseIf Label9.ForeColor = Color.Red Then
            Label9.Text = "5"

        End If
    End Sub


    Private Sub Guna2CircleButton15_MouseLeave(sender As Object, e As EventArgs) Handles Guna2CircleButton15.MouseLeave
        Guna2CircleButton15.ForeColor = Color.Black
    End Sub

    Private Sub Guna2CircleButton14_MouseHover(sender As Object, e As EventArgs) Handles Guna2CircleButton14.MouseHover
        Guna2CircleButton14.ForeColor = Color.Orange
        If Label1.ForeColor = Color.Red Then
            Label1.Text = "4"
        ElseIf Label9.ForeColor = Color.Red Then
            Label9.Text = "4"

        End If
    End Sub

    Private Sub Guna2CircleButton14_MouseLeave(sender As Object, e As EventArgs) Handles Guna2CircleButton14.MouseLeave
        Guna2CircleButton14.ForeColor = Color.Black
    End Sub

    Private Sub Guna2CircleButton13_MouseHover(sender As Object, e As EventArgs) Handles Guna2CircleButton13.MouseHover
        Guna2CircleButton13.ForeColor = Color.Orange
        If Label1.ForeColor = Color.Red Then
            Label1.Text = "3"
        ElseIf Label9.ForeColor = Color.Red Then
            Label9.Text = "3"

        End If
    End Sub

    Private Sub Guna2CircleButton13_MouseLeave(sender As Object, e As EventArgs) Handles Guna2CircleButton13.MouseLeave
        Guna2CircleButton13.ForeColor = Color.Black
    End Sub

    Private Sub Guna2CircleButton12_MouseHover(sender As Object, e As EventArgs) Handles Guna2CircleButton12.MouseHover
        Guna2CircleButton12.ForeColor = Color.Orange
        If Label1.ForeColor = Color.Red Then
            Label1.Text = "2"
        ElseIf Label9.ForeColor = Color.Red Then
            Label9.Text = "2"

        End If
    End Sub

    Private Sub Guna2CircleButton12_MouseLeave(sender As Object, e As EventArgs) Handles Guna2CircleButton12.MouseLeave
        Guna2CircleButton12.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Writes "1"; together the hover handlers cover 12 down to 1 with no 0 or 24-hour values,
    ''' which is why the period in Label4 is needed to tell morning from afternoon.
    ''' </summary>
    Private Sub Guna2CircleButton11_MouseHover(sender As Object, e As EventArgs) Handles Guna2CircleButton11.MouseHover
        Guna2CircleButton11.ForeColor = Color.Orange
        If Label1.ForeColor = Color.Red Then
            Label1.Text = "1"
        ElseIf Label9.ForeColor = Color.Red Then
            Label9.Text = "1"
        End If
    End Sub

    Private Sub Guna2CircleButton11_MouseLeave(sender As Object, e As EventArgs) Handles Guna2CircleButton11.MouseLeave
        Guna2CircleButton11.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Makes Label9 the target for hour hovers and turns Label1 black, so the hover handlers skip
    ''' the Label1 test and reach their ElseIf branch for Label9.
    ''' </summary>
    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        Label9.ForeColor = Color.Red
        If Label9.ForeColor = Color.Red Then
            Label1.ForeColor = Color.Black

        End If
    End Sub

    ''' <summary>
    ''' Makes Label1 the target; turning Label9 black leaves a single red label, so each hover
    ''' updates only the label clicked last.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Label1.ForeColor = Color.Red
        If Label1.ForeColor = Color.Red Then
            Label9.ForeColor = Color.Black

        End If
    End Sub
End Class
