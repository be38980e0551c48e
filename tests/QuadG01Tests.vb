Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' Mono's Windows Forms wants a single UI thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class QuadG01Tests

    ' Raises a control's own event (OnClick, OnKeyPress), so that the page's Handles wiring runs.
    Private Shared Sub Raise(control As Control, name As String, e As EventArgs)
        ' Finds the protected On... method on Control by reflection and invokes it with the given
        ' arguments, so the form's Handles methods run as they would for a real click or key
        ' press.
        GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    Private Shared Function ShownPage() As QuadG01
        Dim page As New QuadG01()
        ' The page is shown before it is returned, so the Visible checks in the tests read the
        ' state of a form that is actually on screen.
        page.Show()
        Return page
    End Function

    ' Types the text into the box and presses the key. MsgBox is modal, so a timer closes the
    ' message form that it opens (Mono's MessageBoxForm, whose text is the field msgbox_text);
    ' returns the message, or Nothing where none came up.
    Private Shared Function Answer(box As RichTextBox, text As String, Optional key As Char = ChrW(13)) As String
        Dim message As String = Nothing
        ' The timer ticks on the UI thread while MsgBox's modal loop pumps messages, which is how
        ' the message form can be found and closed. If no box opens, the key press returns before
        ' any tick and message stays Nothing.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open.GetType().Name = "MessageBoxForm" Then
                        ' The text is read from the private field before the form closes; the
                        ' captured variable carries it back out of the lambda.
                        message = CStr(open.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open))
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        box.Text = text
        Raise(box, "OnKeyPress", New KeyPressEventArgs(key))
        ' Disposing stops the timer, so a pending tick cannot close a message box that a later
        ' call or test opens.
        timer.Dispose()
        Return message
    End Function

    <Fact>
    Public Sub TaskLabelRevealsSolutionButtonOrEntryBox()
        Using page = ShownPage()
            Raise(page.Aufgabe1, "OnClick", EventArgs.Empty)
            Assert.False(page.Aufgabe1.Enabled)
            Assert.True(page.Loesung1.Visible)

            Raise(page.Aufgabe2a, "OnClick", EventArgs.Empty)
            Assert.EndsWith("x₁,₂ = ±" & vbLf & "  b        d", page.Text2a.Text)
            Assert.True(page.Eintrag8.Visible)
            Assert.True(page.Bild2.Visible)
            ' The 64×57 size ties the check to the particular picture that the click loads into
            ' the image box.
            Assert.Equal(New Drawing.Size(64, 57), page.Bild2.Image.Size)
            Assert.False(page.Loesung2a.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EnterChecksTheAnswer()
        Using page = ShownPage()
            Raise(page.Aufgabe1c, "OnClick", EventArgs.Empty)
            ' A key other than Enter, here '7', brings up no message, so Answer returns Nothing
            ' and the box stays editable.
            Assert.Null(Answer(page.Eintrag4, "1", "7"c))
            ' Empty input only prompts and leaves the box unlocked, so another attempt can follow.
            Assert.Equal("Bitte eíne Eingabe machen!", Answer(page.Eintrag4, ""))
            Assert.False(page.Eintrag4.ReadOnly)
            ' A wrong entry such as "71" is replaced by "17", the box is locked and the solution
            ' button is shown; the second page below checks that a correct "17" locks the box
            ' without showing it.
            Assert.Equal("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", Answer(page.Eintrag4, "71"))
            Assert.Equal("17", page.Eintrag4.Text)
            Assert.True(page.Eintrag4.ReadOnly)
            Assert.True(page.Loesung1c.Visible)
        End Using
        Using page = ShownPage()
            Raise(page.Aufgabe1c, "OnClick", EventArgs.Empty)
            Assert.Equal("Richtig", Answer(page.Eintrag4, "17"))
            Assert.True(page.Eintrag4.ReadOnly)
            Assert.False(page.Loesung1c.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub MehrShowsPageThree()
        ' No Using here, because the click itself disposes the page, as the next assertion checks.
        Dim page = ShownPage()
        Raise(page.Label22, "OnClick", EventArgs.Empty)
        Assert.True(page.IsDisposed)
        Assert.True(Global.QuadG.My.MyProject.Forms.QuadG02.Visible)
        ' The next page is the My.Forms default instance; closing it keeps it from staying open
        ' into later tests.
        Global.QuadG.My.MyProject.Forms.QuadG02.Close()
    End Sub

    <Fact>
    Public Sub ZurueckShowsPageOne()
        Dim page = ShownPage()
        Raise(page.Label4, "OnClick", EventArgs.Empty)
        Assert.True(page.IsDisposed)
        Assert.True(Global.QuadG.My.MyProject.Forms.QuadG00.Visible)
        Global.QuadG.My.MyProject.Forms.QuadG00.Close()
    End Sub

    <Fact>
    Public Sub StartOpensPageTwoAndRunsWhileAnyPageIsOpen()
        Const Hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        Dim app As New Global.QuadG.My.MyApplication()
        Dim base = GetType(ApplicationServices.WindowsFormsApplicationBase)
        ' The application is never run; calling the protected OnCreateMainForm through the base
        ' type sets MainForm as startup would.
        base.GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Using main = CType(base.GetProperty("MainForm", Hidden).GetValue(app), Form)
            Assert.IsType(Of QuadG01)(main)
        End Using
        ' With AfterAllFormsClose, the program keeps running after the start page disposes itself,
        ' for as long as another page is open.
        Assert.Equal(ApplicationServices.ShutdownMode.AfterAllFormsClose, base.GetProperty("ShutdownStyle", Hidden).GetValue(app))
    End Sub

    ' Mono runs an executable whose path below the working directory is the address; the test
    ' puts its own there and checks that it ran.
    <Fact>
    Public Sub LoesungHandsTheSolutionAddressToTheSystem()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim handler = Path.Combine(folder, "https:/www.solutions-portal.example/QuadG/QuadG_Aufgabe1.pdf")
        Dim ran = Path.Combine(folder, "ran")
        Directory.CreateDirectory(Path.GetDirectoryName(handler))
        ' The script writes its own invocation path into the "ran" file, which proves the handler
        ' was started and with which path.
        File.WriteAllText(handler, "#!/bin/sh" & vbLf & "echo ""$0"" > '" & ran & "'" & vbLf)
        ' WaitForExit makes sure the file is executable before the click tries to run it.
        Process.Start("chmod", "+x """ & handler & """").WaitForExit()
        Dim before = Environment.CurrentDirectory
        ' The address resolves as a relative path, so the working directory is switched to the
        ' folder and restored in Finally.
        Environment.CurrentDirectory = folder
        Try
            Using page = ShownPage()
                Raise(page.Aufgabe1, "OnClick", EventArgs.Empty)
                Raise(page.Loesung1, "OnClick", EventArgs.Empty)
            End Using
            Dim waited = Stopwatch.StartNew()
            ' The handler runs as a separate process, so the test polls every 50 ms, for at most
            ' 10 seconds, until the file has content.
            Do Until File.Exists(ran) AndAlso File.ReadAllText(ran) <> "" OrElse waited.ElapsedMilliseconds > 10000
                Threading.Thread.Sleep(50)
            Loop
            ' Replace collapses doubled slashes and Trim drops the newline that echo writes.
            Assert.EndsWith("https:/www.solutions-portal.example/QuadG/QuadG_Aufgabe1.pdf", File.ReadAllText(ran).Replace("//", "/").Trim())
        Finally
            Environment.CurrentDirectory = before
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
