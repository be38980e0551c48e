' A self-check worksheet for pure quadratic equations, written in German. Each task button shows
' an equation and then reveals one of two things: a link to that task's solution PDF, or an answer
' box where the learner types the missing value. Each answer box is checked when Enter is pressed.
' A right answer only locks the box. A wrong answer writes the expected value into the box, locks
' it and reveals the PDF link. Two labels switch to the neighbouring forms QuadG00 and QuadG02 and
' close this one.
Imports System.Runtime.InteropServices

Public Class QuadG01


    Inherits System.Windows.Forms.Form 
    Dim p As Process

    ''' <summary>
    ''' Win32 import for moving or resizing a window or changing its Z-order. SetLastError lets a
    ''' failed call's error code be read afterwards through Marshal.GetLastWin32Error.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function

    ''' <summary>
    ''' These flag bits, when passed in uFlags, tell SetWindowPos to keep the window's current size
    ''' (NOSIZE) or its current position (NOMOVE).
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    ''' <summary>
    ''' Every task button resets this field to 0. Only the wrong-answer branch of Eintrag21 sets it
    ''' to 1, and no handler in this form reads it back.
    ''' </summary>
    Dim a As Integer

    ''' <summary>
    ''' Every task handler follows the same order: set the equation text, disable the button so the
    ''' task can be opened only once, show the follow-up control and focus it.
    ''' </summary>
    Private Sub Aufgabe1_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe1.Click
        Text1.Text = ("x² = 169      ")
        Aufgabe1.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()
        a = 0

    End Sub

    ''' <summary>
    ''' The text ends in "x₁,₂ = ±" so the Eintrag2 box appears to complete the equation. The
    ''' expected entry is 0,273, because 0,273 × 0,273 = 0,074529.
    ''' </summary>
    Private Sub Aufgabe1a_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe1a.Click
        Text1a.Text = ("x² = 0,074529    x₁,₂ = ±")
        Aufgabe1a.Enabled = False
        Eintrag2.Visible = True
        Eintrag2.Focus()
        a = 0

    End Sub

    ''' <summary>
    ''' This task has no answer box. It only reveals the solution link Loesung1b.
    ''' </summary>
    Private Sub Aufgabe1b_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe1b.Click
        Text1b.Text = ("x² = 5                  ")
        Aufgabe1b.Enabled = False
        Loesung1b.Visible = True
        Loesung1b.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' 19x² = 5491 gives x² = 289, so Eintrag4 expects 17.
    ''' </summary>
    Private Sub Aufgabe1c_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe1c.Click
        Text1c.Text = ("19x² = 5 491       x₁,₂ = ±")
        Aufgabe1c.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()
        a = 0
    End Sub


    ''' <summary>
    ''' A purely symbolic task, so it only offers the solution link.
    ''' </summary>
    Private Sub Aufgabe2_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe2.Click
        Text2.Text = ("ax² = b               ")
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Uses vbLf line breaks and dashes to draw the two fractions. Solving ax²/b = c/d gives x² =
    ''' bc/(ad), and Eintrag8 expects the denominator typed exactly as "a*d".
    ''' </summary>
    Private Sub Aufgabe2a_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe2a.Click
        Text2a.Text = (" ax²       c    " & vbLf & "------ = ----      x₁,₂ = ±" & vbLf & "  b        d")
        ' Bild2 is shown together with the answer box, and only for this task.
        Bild2.Visible = True
        Aufgabe2a.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Symbolic task with only a solution link.
    ''' </summary>
    Private Sub Aufgabe2b_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe2b.Click
        Text2b.Text = ("ax² - b = c     ")
        Aufgabe2b.Enabled = False
        Loesung2b.Visible = True
        Loesung2b.Focus()
        a = 0
    End Sub


    ''' <summary>
    ''' 17x² − 7 = 418 gives 17x² = 425 and then x² = 25, so Eintrag11 expects 5.
    ''' </summary>
    Private Sub Aufgabe3_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe3.Click
        Text3.Text = ("17x² - 7 = 418     x₁,₂ = ±")
        Aufgabe3.Enabled = False
        Eintrag11.Visible = True
        Eintrag11.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Solution link only. Collecting terms gives 6x² = 24, so the PDF is the only check offered.
    ''' </summary>
    Private Sub Aufgabe3a_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe3a.Click
        Text3a.Text = ("13x² - 19 = 7x² + 5     ")
        Aufgabe3a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()
        a = 0

    End Sub

    ''' <summary>
    ''' ax² − b = cx² + d rearranges to (a − c)x² = b + d. Eintrag14 expects "a-c", and Bild4 is
    ''' revealed alongside it.
    ''' </summary>
    Private Sub Aufgabe3b_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe3b.Click
        Text3b.Text = ("ax² - b = cx² + d     x₁,₂ = ±")
        Aufgabe3b.Enabled = False
        Bild4.Visible = True
        Eintrag14.Visible = True
        Eintrag14.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Three text lines stack the fractions over the brackets. The task itself offers only the
    ''' solution link.
    ''' </summary>
    Private Sub Aufgabe4_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe4.Click
        Text4.Text = ("        1         1        5  " & vbLf & "(x + ---)(x - ---) = ----     " & vbLf & "        2         2      16                     ")
        a = 0
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub

    ''' <summary>
    ''' Expanding gives 63 + 2x − x² plus 63 − 2x − x², which is 126 − 2x² = 76. So x² = 25 and
    ''' Eintrag17 expects 5.
    ''' </summary>
    Private Sub Aufgabe4a_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe4a.Click
        Text4a.Text = ("(7 + x)(9 - x) + (7 - x)(9 + x) = 76     x₁,₂ = ±")
        a = 0
        Aufgabe4a.Enabled = False
        Eintrag17.Visible = True
        Eintrag17.Focus()
    End Sub

    ''' <summary>
    ''' Solution link only. The odd-power terms of the two products cancel.
    ''' </summary>
    Private Sub Aufgabe5_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe5.Click
        Text5.Text = ("(1 + x)(2 + x)(3 + x) + (1 - x)(2 - x)(3 - x) = 120     ")
        a = 0
        Aufgabe5.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
    End Sub

    ''' <summary>
    ''' The restriction x ≠ −14/3 ; 28 excludes the zeros of both denominators. Cross-multiplying
    ''' gives −x² + 30x − 56 = −9x² + 30x + 336, so 8x² = 392 and Eintrag19 expects 7.
    ''' </summary>
    Private Sub Aufgabe5a_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe5a.Click
        Text5a.Text = ("      x - 2         3(8 - x)" & vbLf & "   ----------- = -----------   x ≠ - 14/3 ; 28     x₁,₂ = ±" & vbLf & "    3x + 14        28 - x")
        a = 0
        Aufgabe5a.Enabled = False
        Eintrag19.Visible = True
        Eintrag19.Focus()
    End Sub

    ''' <summary>
    ''' Symbolic identity task with only a solution link.
    ''' </summary>
    Private Sub Aufgabe6_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe6.Click
        Text6.Text = ("(a + bx)² + (ax - b)² = 2(a²x² + b²)     ")
        a = 0
        Aufgabe6.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub

    ''' <summary>
    ''' x² + 2x = 63 factors as (x + 9)(x − 7) = 0. The text already shows x₂ = 7, so Eintrag21 asks
    ''' for x₁ = −9.
    ''' </summary>
    Private Sub Aufgabe7_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe7.Click
        Text7.Text = ("x² + 2x = 63          x₁ =        ; x₂ = 7")
        a = 0
        Aufgabe7.Enabled = False
        Eintrag21.Visible = True
        Eintrag21.Focus()
    End Sub

    ''' <summary>
    ''' Solution link only.
    ''' </summary>
    Private Sub Aufgabe7a_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe7a.Click
        Text7a.Text = ("x² + x - 56 = 0       ")
        a = 0
        Aufgabe7a.Enabled = False
        Loesung7a.Visible = True
        Loesung7a.Focus()
    End Sub

    ''' <summary>
    ''' Shows the default instance of the next form before closing this one, so one form of the
    ''' series stays visible during the switch.
    ''' </summary>
    Private Sub Label22_Click(sender As System.Object, e As System.EventArgs) Handles Label22.Click
        My.Forms.QuadG02.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same switch pattern as Label22_Click, but back to QuadG00.
    ''' </summary>
    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
        My.Forms.QuadG00.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every answer-box handler has this shape and differs only in the expected string and the
    ''' solution link it reveals.
    ''' </summary>
    Private Sub Eintrag2_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag2.KeyPress

        ' Only Enter (character 13) starts a check. Every other key passes through to the box
        ' unchanged.
        If (e.KeyChar = ChrW(13)) Then

            ' The check is an exact, case-sensitive string comparison. The decimal comma is
            ' required, so "0.273" or "0,2730" counts as wrong.
            If Eintrag2.Text = "0,273" Then
                MsgBox("Richtig")

                Eintrag2.ReadOnly = True

            Else
                ' The empty-input prompt leaves the box editable so the learner can try again. A
                ' box holding only spaces is not empty and falls to the wrong-answer branch.
                If Eintrag2.Text = "" Then

                    MsgBox("Bitte eíne Eingabe machen!")

                Else
                    ' A wrong answer is replaced by the expected value and locked. Only this
                    ' branch reveals and focuses the solution link; a right answer does not.
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag2.Text = "0,273"
                    Eintrag2.ReadOnly = True
                    Me.Loesung1a.Visible = True
                    Me.Loesung1a.Focus()
                End If
            End If


        End If

    End Sub

    Private Sub Eintrag4_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag4.KeyPress

        If (e.KeyChar = ChrW(13)) Then

            ' Expects the whole number 17 as text. Leading zeros or spaces make the comparison
            ' fail.
            If Eintrag4.Text = "17" Then

                MsgBox("Richtig")

                Eintrag4.ReadOnly = True

            Else
                If Eintrag4.Text = "" Then

                    MsgBox("Bitte eíne Eingabe machen!")

                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag4.Text = "17"
                    Eintrag4.ReadOnly = True
                    Me.Loesung1c.Visible = True
                    Me.Loesung1c.Focus()
                End If
            End If

        End If

    End Sub

    Private Sub Eintrag8_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress

        If (e.KeyChar = ChrW(13)) Then

            ' Exact match on "a*d", so "ad", "d*a" or "a·d" are all treated as wrong.
            If Eintrag8.Text = "a*d" Then

                MsgBox("Richtig")

                Eintrag8.ReadOnly = True

            Else
                If Eintrag8.Text = "" Then

                    MsgBox("Bitte eíne Eingabe machen!")

                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag8.Text = "a*d"
                    Eintrag8.ReadOnly = True
                    Me.Loesung2a.Visible = True
                    Me.Loesung2a.Focus()
                End If
            End If

        End If

    End Sub

    Private Sub Eintrag11_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag11.KeyPress

        If (e.KeyChar = ChrW(13)) Then

            ' Expected value 5, derived in Aufgabe3_Click.
            If Eintrag11.Text = "5" Then

                MsgBox("Richtig")

                Eintrag11.ReadOnly = True

            Else
                If Eintrag11.Text = "" Then

                    MsgBox("Bitte eíne Eingabe machen!")

                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag11.Text = "5"
                    Eintrag11.ReadOnly = True
                    Me.Loesung3.Visible = True
                    Me.Loesung3.Focus()
                End If
            End If

        End If

    End Sub

    Private Sub Eintrag14_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag14.KeyPress

        If (e.KeyChar = ChrW(13)) Then

            ' Exact match on "a-c". A variant with spaces, such as "a - c", is rejected.
            If Eintrag14.Text = "a-c" Then

                MsgBox("Richtig")

                Eintrag14.ReadOnly = True

            Else
                If Eintrag14.Text = "" Then

                    MsgBox("Bitte eíne Eingabe machen!")

                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag14.Text = "a-c"
                    Eintrag14.ReadOnly = True
                    Me.Loesung3b.Visible = True
                    Me.Loesung3b.Focus()
                End If
            End If

        End If

    End Sub

    Private Sub Eintrag17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag17.KeyPress

        If (e.KeyChar = ChrW(13)) Then

            ' Expected value 5, derived in Aufgabe4a_Click.
            If Eintrag17.Text = "5" Then

                MsgBox("Richtig")

                Eintrag17.ReadOnly = True

            Else
                If Eintrag17.Text = "" Then

                    MsgBox("Bitte eíne Eingabe machen!")

                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag17.Text = "5"
                    Eintrag17.ReadOnly = True
                    Me.Loesung4a.Visible = True
                    Me.Loesung4a.Focus()
                End If
            End If

        End If

    End Sub

    Private Sub Eintrag19_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag19.KeyPress

        If (e.KeyChar = ChrW(13)) Then

            ' Expected value 7, derived in Aufgabe5a_Click.
            If Eintrag19.Text = "7" Then

                MsgBox("Richtig")

                Eintrag19.ReadOnly = True

            Else
                If Eintrag19.Text = "" Then

                    MsgBox("Bitte eíne Eingabe machen!")

                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag19.Text = "7"
                    Eintrag19.ReadOnly = True
                    Me.Loesung5a.Visible = True
                    Me.Loesung5a.Focus()
                End If
            End If

        End If

    End Sub

    Private Sub Eintrag21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag21.KeyPress

        If (e.KeyChar = ChrW(13)) Then

            ' The minus sign must be typed, because "9" alone does not match "-9".
            If Eintrag21.Text = "-9" Then

                MsgBox("Richtig")

                Eintrag21.ReadOnly = True

            Else
                If Eintrag21.Text = "" Then

                    MsgBox("Bitte eíne Eingabe machen!")

                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag21.Text = "-9"
                    Eintrag21.ReadOnly = True
                    Me.Loesung7.Visible = True
                    Me.Loesung7.Focus()
                    ' Unlike the other answer boxes, this wrong-answer branch also sets the shared
                    ' field to 1.
                    a = 1

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Each solution handler passes its PDF address to Process.Start, so the document opens outside
    ''' the application. The handlers differ only in the task name at the end of the address.
    ''' </summary>
    Private Sub Loesung1_Click(sender As System.Object, e As System.EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe1.pdf")

    End Sub


    ''' <summary>
    ''' Reachable only after a wrong entry in Eintrag2, because that branch is what makes this link
    ''' visible.
    ''' </summary>
    Private Sub Loesung1a_Click(sender As System.Object, e As System.EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe1a.pdf")
    End Sub

    Private Sub Loesung1b_Click(sender As System.Object, e As System.EventArgs) Handles Loesung1b.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe1b.pdf")
    End Sub

    ''' <summary>
    ''' Revealed by a wrong entry in Eintrag4.
    ''' </summary>
    Private Sub Loesung1c_Click(sender As System.Object, e As System.EventArgs) Handles Loesung1c.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe1c.pdf")

    End Sub

    Private Sub Loesung2_Click(sender As System.Object, e As System.EventArgs) Handles Loesung2.Click

        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe2.pdf")

    End Sub

    ''' <summary>
    ''' Revealed by a wrong entry in Eintrag8.
    ''' </summary>
    Private Sub Loesung2a_Click(sender As System.Object, e As System.EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe2a.pdf")
    End Sub

    Private Sub Loesung2b_Click(sender As System.Object, e As System.EventArgs) Handles Loesung2b.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe2b.pdf")
    End Sub

    ''' <summary>
    ''' Revealed by a wrong entry in Eintrag11.
    ''' </summary>
    Private Sub Loesung3_Click(sender As System.Object, e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe3.pdf")

    End Sub

    Private Sub Loesung3a_Click(sender As System.Object, e As System.EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe3a.pdf")

    End Sub

    ''' <summary>
    ''' Revealed by a wrong entry in Eintrag14.
    ''' </summary>
    Private Sub Loesung3b_Click(sender As System.Object, e As System.EventArgs) Handles Loesung3b.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe3b.pdf")

    End Sub
    Private Sub Loesung4_Click(sender As System.Object, e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe4.pdf")

    End Sub
    ''' <summary>
    ''' Revealed by a wrong entry in Eintrag17.
    ''' </summary>
    Private Sub Loesung4a_Click(sender As System.Object, e As System.EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe4a.pdf")

    End Sub

    Private Sub Loesung5_Click(sender As System.Object, e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe5.pdf")

    End Sub

    ''' <summary>
    ''' Revealed by a wrong entry in Eintrag19.
    ''' </summary>
    Private Sub Loesung5a_Click(sender As System.Object, e As System.EventArgs) Handles Loesung5a.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe5a.pdf")

    End Sub

    Private Sub Loesung6_Click(sender As System.Object, e As System.EventArgs) Handles Loesung6.Click


        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe6.pdf")

    End Sub

    ''' <summary>
    ''' Revealed by a wrong entry in Eintrag21.
    ''' </summary>
    Private Sub Loesung7_Click(sender As System.Object, e As System.EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe7.pdf")

    End Sub


    ''' <summary>
    ''' Shown directly by Aufgabe7a_Click, like the other links for tasks without an answer box.
    ''' </summary>
    Private Sub Loesung7a_Click(sender As System.Object, e As System.EventArgs) Handles Loesung7a.Click

        System.Diagnostics.Process.Start("https://www.solutions-portal.example/QuadG/QuadG_Aufgabe7a.pdf")

    End Sub
End Class
