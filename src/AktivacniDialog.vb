' Implements an activation dialog in which the user types a program designation into a text box
' and builds a five-symbol code by clicking picture buttons. Each click appends a two-digit
' fragment to pin and shows the button's image in the next of five slots. KryptonButton2 compares
' both values with fixed strings and, on a match, stores them through the ini reader and closes
' the form. FormClosing cancels every close until booOdejít is set, which happens only on
' successful activation or through KryptonButton3. KryptonButton3 is revealed only after Timer1
' has widened PictureBox6 to 150 pixels.
Imports System.Windows.Forms
Public Class AktivacniDialog

    'Proměné
    Dim pořadí As Integer = 1
    ''' <summary>
    ''' Grows by two digits per symbol click, so five clicks give ten characters; for example, two
    ''' KryptonButton6 clicks give "0202". It starts as Nothing, which &amp; concatenation treats as
    ''' an empty string.
    ''' </summary>
    Dim pin As String
    ''' <summary>
    ''' Serves both as the tick counter and as the pixel width given to PictureBox6.
    ''' </summary>
    Dim intProgressBar As Integer = 1
    ''' <summary>
    ''' While False, FormClosing cancels every close attempt, including the window's own close box.
    ''' </summary>
    Dim booOdejít As Boolean = False

    'Proměnné pro ini
    Dim ini As New workIni.IniReader(System.Environment.GetFolderPath(System.Environment.SpecialFolder.System) & "\myGold.ini")

    ''' <summary>
    ''' KryptonButton2 and KryptonButton3 set booOdejít before calling Me.Close for this reason.
    ''' Resetting the counter on each attempt makes a still-running Timer1 restart its count from
    ''' the next tick.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If booOdejít = False Then
            e.Cancel = True
        End If

        intProgressBar = 1
    End Sub

  
    ''' <summary>
    ''' The counter starts at 1, so 149 ticks widen the bar to 150 pixels and the following tick
    ''' stops the timer. That tick swaps the bar for KryptonButton3, the only way out without a
    ''' valid entry.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If intProgressBar = 150 Then
            Timer1.Enabled = False
            PictureBox6.Visible = False
            KryptonButton3.Visible = True
        Else
            intProgressBar = intProgressBar + 1
            PictureBox6.Size = New Size(intProgressBar, PictureBox6.Size.Height)
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Hands a mailto URI to the shell, which opens whatever mail handler the user has
        ' registered.
        System.Diagnostics.Process.Start("mailto:aktivace@mail.example")
    End Sub

    ''' <summary>
    ''' Returns the dialog to its empty state so a new sequence can be entered. This is needed
    ''' because the symbol buttons stop accepting input after the fifth click.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        označeníprogramu.Text = ""
        pin = ""
        pořadí = 1
        PictureBox1.Image = Nothing
        PictureBox2.Image = Nothing
        PictureBox3.Image = Nothing
        PictureBox4.Image = Nothing
        PictureBox5.Image = Nothing
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click

        ' pin can equal the ten-character value only after exactly five symbol clicks in the
        ' matching order, and the designation must match character for character.
        If označeníprogramu.Text = "7286-1400-0407" And pin = "1537884629" Then

            Try
                ' The write runs before booOdejít is set, so if it throws, the catch shows a
                ' message and the form stays open and still cannot be closed.
                ini.Write("ActDate", označeníprogramu.Text, pin)
                MsgBox("Aktivace úspěšně dokončena. Děkuji")
                booOdejít = True
                Me.Close()
            Catch ex As Exception
                MsgBox("Nastala chyba při registraci programu po spuštění")
            End Try

        Else
            MsgBox("Zadané údaje nejsou správné. Zkuste to prosím znovu")
        End If

    End Sub

    ''' <summary>
    ''' Setting the flag first is what lets FormClosing allow this close.
    ''' </summary>
    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        booOdejít = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every symbol handler follows this pattern. The click copies the button's image into the slot
    ''' chosen by pořadí, advances pořadí and appends this button's fragment, here "29". Only the
    ''' slot differs between branches.
    ''' </summary>
    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        If pořadí = 1 Then
            PictureBox1.Image = KryptonButton4.Values.Image
            pořadí = pořadí + 1
            pin = pin & "29"
        ElseIf pořadí = 2 Then
            PictureBox2.Image = KryptonButton4.Values.Image
            pořadí = pořadí + 1
            pin = pin & "29"
        ElseIf pořadí = 3 Then
            PictureBox3.Image = KryptonButton4.Values.Image
            pořadí = pořadí + 1
            pin = pin & "29"
        ElseIf pořadí = 4 Then
            PictureBox4.Image = KryptonButton4.Values.Image
            pořadí = pořadí + 1
            pin = pin & "29"
        ElseIf pořadí = 5 Then
            PictureBox5.Image = KryptonButton4.Values.Image
            pořadí = pořadí + 1
            pin = pin & "29"
        End If
    End Sub

    ''' <summary>
    ''' Same slot logic as KryptonButton4, appending "88".
    ''' </summary>
    Private Sub KryptonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton5.Click
        If pořadí = 1 Then
            PictureBox1.Image = KryptonButton5.Values.Image
            pořadí = pořadí + 1
            pin = pin & "88"
        ElseIf pořadí = 2 Then
            PictureBox2.Image = KryptonButton5.Values.Image
            pořadí = pořadí + 1
            pin = pin & "88"
        ElseIf pořadí = 3 Then
            PictureBox3.Image = KryptonButton5.Values.Image
            pořadí = pořadí + 1
            pin = pin & "88"
        ElseIf pořadí = 4 Then
            PictureBox4.Image = KryptonButton5.Values.Image
            pořadí = pořadí + 1
            pin = pin & "88"
        ElseIf pořadí = 5 Then
            PictureBox5.Image = KryptonButton5.Values.Image
            pořadí = pořadí + 1
            pin = pin & "88"
        End If
    End Sub

    ''' <summary>
    ''' Same slot logic, appending "02".
    ''' </summary>
    Private Sub KryptonButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton6.Click
        If pořadí = 1 Then
            PictureBox1.Image = KryptonButton6.Values.Image
            pořadí = pořadí + 1
            pin = pin & "02"
        ElseIf pořadí = 2 Then
            PictureBox2.Image = KryptonButton6.Values.Image
            pořadí = pořadí + 1
            pin = pin & "02"
        ElseIf pořadí = 3 Then
            PictureBox3.Image = KryptonButton6.Values.Image
            pořadí = pořadí + 1
            pin = pin & "02"
        ElseIf pořadí = 4 Then
            PictureBox4.Image = KryptonButton6.Values.Image
            pořadí = pořadí + 1
            pin = pin & "02"
        ElseIf pořadí = 5 Then
            PictureBox5.Image = KryptonButton6.Values.Image
            pořadí = pořadí + 1
            pin = pin & "02"
        End If
    End Sub

    ''' <summary>
    ''' Same slot logic, appending "46".
    ''' </summary>
    Private Sub KryptonButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton7.Click
        If pořadí = 1 Then
            PictureBox1.Image = KryptonButton7.Values.Image
            pořadí = pořadí + 1
            pin = pin & "46"
        ElseIf pořadí = 2 Then
            PictureBox2.Image = KryptonButton7.Values.Image
            pořadí = pořadí + 1
            pin = pin & "46"
        ElseIf pořadí = 3 Then
            PictureBox3.Image = KryptonButton7.Values.Image
            pořadí = pořadí + 1
            pin = pin & "46"
        ElseIf pořadí = 4 Then
            PictureBox4.Image = KryptonButton7.Values.Image
            pořadí = pořadí + 1
            pin = pin & "46"
        ElseIf pořadí = 5 Then
            PictureBox5.Image = KryptonButton7.Values.Image
            pořadí = pořadí + 1
            pin = pin & "46"
        End If
    End Sub

    ''' <summary>
    ''' Same slot logic, appending "37".
    ''' </summary>
    Private Sub KryptonButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton8.Click
        If pořadí = 1 Then
            PictureBox1.Image = KryptonButton8.Values.Image
            pořadí = pořadí + 1
            pin = pin & "37"
        ElseIf pořadí = 2 Then
            PictureBox2.Image = KryptonButton8.Values.Image
            pořadí = pořadí + 1
            pin = pin & "37"
        ElseIf pořadí = 3 Then
            PictureBox3.Image = KryptonButton8.Values.Image
            pořadí = pořadí + 1
            pin = pin & "37"
        ElseIf pořadí = 4 Then
            PictureBox4.Image = KryptonButton8.Values.Image
            pořadí = pořadí + 1
            pin = pin & "37"
        ElseIf pořadí = 5 Then
            PictureBox5.Image = KryptonButton8.Values.Image
            pořadí = pořadí + 1
            pin = pin & "37"
        End If
    End Sub

    ''' <summary>
    ''' Same slot logic, appending "15". Once pořadí passes 5, no branch matches and the click
    ''' changes nothing.
    ''' </summary>
    Private Sub KryptonButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton9.Click
        If pořadí = 1 Then
            PictureBox1.Image = KryptonButton9.Values.Image
            pořadí = pořadí + 1
            pin = pin & "15"
        ElseIf pořadí = 2 Then
            PictureBox2.Image = KryptonButton9.Values.Image
            pořadí = pořadí + 1
            pin = pin & "15"
        ElseIf pořadí = 3 Then
            PictureBox3.Image = KryptonButton9.Values.Image
            pořadí = pořadí + 1
            pin = pin & "15"
        ElseIf pořadí = 4 Then
            PictureBox4.Image = KryptonButton9.Values.Image
            pořadí = pořadí + 1
            pin = pin & "15"
        ElseIf pořadí = 5 Then
            PictureBox5.Image = KryptonButton9.Values.Image
            pořadí = pořadí + 1
            pin = pin & "15"
        End If
    End Sub
End Class
