Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

'Each job of the Add Contact window, through the form as the program shows it
Public Class AddContactTests
    Implements IDisposable

    ''' <summary>
    ''' Each test starts without this file, since New deletes it, and Dispose deletes it again
    ''' afterwards; a test that needs the file in place writes it itself.
    ''' </summary>
    Private ReadOnly contacts As String = Path.Combine(Application.StartupPath, "contacts.txt")
    ''' <summary>
    ''' Both parts are CR LF on Windows, so every saved contact is expected to end in a comma
    ''' followed by a blank line.
    ''' </summary>
    Private ReadOnly entry As String = vbNewLine & Environment.NewLine 'the two line breaks after each contact
    Private ReadOnly form As New frmAddContact()
    Private ReadOnly answered As New List(Of String) 'captions of the message boxes answered
    ''' <summary>
    ''' The three boxes are looked up by name once, in last name, first name, phone order; Fill and
    ''' Texts rely on this order.
    ''' </summary>
    Private ReadOnly boxes As Control() = {"txtLastName", "txtFirstName", "txtPhoneNumber"}.Select(Function(name) form.Controls(name)).ToArray()

    Public Sub New()
        File.Delete(contacts)
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        File.Delete(contacts)
    End Sub

    ''' <summary>
    ''' Only the first three texts are used, and fewer than three throws.
    ''' </summary>
    Private Sub Fill(ParamArray texts As String())
        For i As Integer = 0 To 2
            boxes(i).Text = texts(i)
        Next
    End Sub

    Private Function Texts() As String()
        Return boxes.Select(Function(box) box.Text).ToArray()
    End Function

    'Clicks a button through its own mouse-up at its centre, and answers each message box that
    'it shows by pressing the box's button with the next of the given texts
    Private Sub Click(button As String, ParamArray answers As String())
        ' Each answer is consumed by at most one tick, in the order the boxes appear.
        Dim pending As New Queue(Of String)(answers)
        Using timer As New Timer() With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' The box is taken to be the first visible open form other than the window
                    ' under test; while none is shown or no answers remain, a tick does nothing.
                    Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form AndAlso f.Visible)
                    If box Is Nothing OrElse pending.Count = 0 Then Exit Sub
                    answered.Add(box.Text)
                    Dim answer As String = pending.Dequeue()
                    ' Ampersands are stripped so that a caption such as "&Yes" matches "Yes";
                    ' First throws if no button matches.
                    box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = answer).PerformClick()
                End Sub
            timer.Start()
            Dim target As Control = form.Controls(button)
            ' OnMouseUp is protected, so it is reached through reflection, and the call dispatches
            ' to the button's override. The centre is used because the corners can fall outside
            ' the rounded shape; a 100 by 30 button is clicked at (50, 15).
            GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target,
                {New MouseEventArgs(MouseButtons.Left, 1, target.Width \ 2, target.Height \ 2, 0)})
        End Using
        ' Every expected answer must have been used, so a box that never appears fails the test.
        Assert.Empty(pending)
    End Sub

    <Fact>
    Public Sub OpenShowsTheWindowWithItsResources()
        Assert.True(form.Visible)
        Assert.Equal("Add Contact", form.Text)
        Assert.Equal(16, form.Icon.Width)
    End Sub

    <Fact>
    Public Sub SaveAppendsTheTrimmedContactAndClearsTheBoxes()
        ' An existing empty file lets the save go straight to appending, with no box to answer.
        File.WriteAllText(contacts, "")
        Fill(" Doe ", "Jane", "212-555-5678")
        Click("cbtnSave")
        Assert.Equal({"", "", ""}, Texts())
        Fill("Roe", "Rick", "718-555-0100")
        Click("cbtnSave")
        ' The leading and trailing spaces of " Doe " are gone in the file, and the second contact
        ' follows the first.
        Assert.Equal("Doe,Jane,212-555-5678," & entry & "Roe,Rick,718-555-0100," & entry, File.ReadAllText(contacts))
        Assert.Empty(answered)
    End Sub

    <Fact>
    Public Sub SaveWithAnEmptyBoxWarnsAndWritesNothing()
        File.WriteAllText(contacts, "")
        Fill("Doe", "", "212-555-5678")
        Click("cbtnSave", "OK")
        Assert.Equal({"Info to the Rescue!"}, answered)
        Assert.Equal("", File.ReadAllText(contacts))
        Assert.Equal({"Doe", "", "212-555-5678"}, Texts())
    End Sub

    <Fact>
    Public Sub SaveWithoutTheFileCreatesItOnYesAndKeepsTheBoxes()
        Fill("Doe", "Jane", "212-555-5678")
        ' The missing file first raises a box captioned ERROR, answered Yes, and then one
        ' captioned Success!, answered OK.
        Click("cbtnSave", "Yes", "OK")
        Assert.Equal({"ERROR", "Success!"}, answered)
        ' The file is created empty and the boxes are kept, so the next click saves the same
        ' contact.
        Assert.Equal("", File.ReadAllText(contacts))
        Assert.Equal({"Doe", "Jane", "212-555-5678"}, Texts())
        Click("cbtnSave")
        Assert.Equal("Doe,Jane,212-555-5678," & entry, File.ReadAllText(contacts))
    End Sub

    <Fact>
    Public Sub SaveWithoutTheFileCreatesNothingOnNo()
        Fill("Doe", "Jane", "212-555-5678")
        Click("cbtnSave", "No")
        ' Answering No leaves no file behind.
        Assert.False(File.Exists(contacts))
    End Sub

    <Fact>
    Public Sub CancelClearsTheBoxesAndClosesTheForm()
        Fill("Doe", "Jane", "212-555-5678")
        Click("cbtnCancel")
        Assert.Equal({"", "", ""}, Texts())
        ' Cancel disposes the form, and the later form.Dispose in Dispose then runs on an already
        ' disposed form.
        Assert.True(form.IsDisposed)
    End Sub
End Class
