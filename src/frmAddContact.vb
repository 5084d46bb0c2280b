Imports System
Imports System.IO
Imports System.IO.FileStream
Imports System.IO.StreamWriter


Public Class frmAddContact

    Dim strAppend As String 'Contact list String to write until [SAVED]
    ''' <summary>
    ''' The path is built from the program folder, not the current directory.
    ''' </summary>
    Dim strPath As String = (Application.StartupPath & "\contacts.txt") 'Contacts list file

    Dim fs As FileStream 'used during save [global]
    Dim sw As StreamWriter 'used during save [global]
    Dim ret As DialogResult 'answer to the create file question


#Region "Button Controls & Clean UP"
    'CleanUP Code
    Private Sub CleanUp()
        'clears out text fields potentally needed to get cleaned up
        txtFirstName.Text = ""
        txtLastName.Text = ""
        txtPhoneNumber.Text = ""
    End Sub


    'Cancel the addition of a contact and return to Main
    Private Sub cbtnCancel_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnCancel.ClickButtonArea
        CleanUp()
        Close()
    End Sub


    'Save Data to File
    Private Sub cbtnSave_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cbtnSave.ClickButtonArea
        'User is requested to fill in all boxes on the form.
        If txtLastName.Text = "" Or txtFirstName.Text = "" Or txtPhoneNumber.Text = "" Then
            ' Nothing is written unless all three boxes are non-empty.
            MessageBox.Show("Make sure ALL text boxes are filled in.", "Info to the Rescue!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'If all needed data is in fields, data is then written to the next line in the file
        If File.Exists(strPath) = True Then

            fs = New FileStream(strPath, FileMode.Append) 'set open and allow append
            sw = New StreamWriter(fs)

            ' Each entry becomes "Doe,Jane,212-555-5678," followed by two line breaks, one from
            ' vbNewLine and one from WriteLine.
            strAppend = Trim(txtLastName.Text) & "," & Trim(txtFirstName.Text) & "," & Trim(txtPhoneNumber.Text) & "," & vbNewLine

            sw.WriteLine(strAppend)
            CleanUp()

            'close everything down
            sw.Close()
            fs.Close()
            sw.Dispose()
            fs.Dispose()

        Else
            '   Error check [Missing contact text file]
            ret = MessageBox.Show("File seams to be missing. Would you like to create it?", "ERROR", MessageBoxButtons.YesNo, MessageBoxIcon.Error)

            If ret = DialogResult.Yes Then
                ' File.Create leaves the file open, so it is closed at once and the next Save can
                ' append to it. The contact is not written here, and the boxes keep their text for
                ' another Save.
                File.Create(strPath).Close()
                MessageBox.Show("File created...(contacts.txt)", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
            End If
        End If

    End Sub
#End Region

End Class
