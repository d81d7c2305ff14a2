' Drives a cover-page component from a form's menu: some items open an about dialog, the
' component's editor or filler, a help page, or end the application. The export item loads
' Briretix1.cpg from the startup folder and walks every object on it with FindFirst and FindNext.
' It writes fixed sample text into edit boxes according to their cover-page type, then saves the
' result as Blice1.tif and closes the handle. The colour flag is set once when the form loads.
Imports System.IO

Public Class Example

    Private Sub aboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aboutToolStripMenuItem.Click
        Dim aboutBox As AboutBox
        aboutBox = New AboutBox()
        aboutBox.ShowDialog()
    End Sub

    Private Sub templateEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles templateEditorToolStripMenuItem.Click
        BICP1.StartEditor("")
    End Sub

    Private Sub templateFillerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles templateFillerToolStripMenuItem.Click
        BICP1.StartFiller("")
    End Sub

    Private Sub exportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exportToolStripMenuItem.Click
        Dim i As Integer
        Dim cpgFileName As String
        Dim txt As String
        Dim saved As Boolean

        'Tiff options:
        Dim tifOptions As Long
        ' Passed unchanged as the third argument of SaveCpgToTiff.
        tifOptions = 13107300

        'set cpg file name as same directory where the exe file is (.\Briretix1.cpg)
        cpgFileName = Application.StartupPath
        ' Application.StartupPath has no trailing separator, so the backslash must be part of the
        ' appended name.
        cpgFileName = cpgFileName + "\Briretix1.cpg"
        ' Checking first gives a readable warning instead of depending on how LoadCpgFile reacts
        ' to a missing file.
        If Not File.Exists(cpgFileName) Then
            MessageBox.Show("The Briretix1.cpg file is not found as the same location as the .exe file!" + vbNewLine + _
            "Please, copy Briretix1.cpg file into same directory where the .exe file is.", _
            "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        ' Zero is treated as failure; any other value is the handle that every later call in this
        ' method takes.
        i = BICP1.LoadCpgFile(cpgFileName)
        If i = 0 Then Return

        ' Because this is a Do...Loop While, the body handles the object FindFirst selects before
        ' FindNext is first checked. FindNext then moves on, and its result ends the loop.
        BICP1.FindFirst(i)
        Do
            ' Only edit boxes are filled. Other object types, and edit boxes of the cover-page
            ' types not listed below, are left untouched here.
            If BICP1.GetPropObjType = BICPLib.enumObjectType.cpotNote Then   'EDIT_BOX
                ' GetPropObjType and GetPropCpType take no handle, so they read whichever object
                ' the search currently sits on.
                Select Case BICP1.GetPropCpType
                    Case BICPLib.enumNoteType.cpntFromName
                        txt = "Alex Miller"
                        BICP1.SetPropText(i, txt)
                    Case BICPLib.enumNoteType.cpntFromComp
                        txt = "Contoso Ltd."
                        BICP1.SetPropText(i, txt)
                    Case BICPLib.enumNoteType.cpntFromPhone
                        txt = "1234567"
                        BICP1.SetPropText(i, txt)
                    Case BICPLib.enumNoteType.cpntFromFax
                        txt = "2345678"
                        BICP1.SetPropText(i, txt)
                    Case BICPLib.enumNoteType.cpntToName
                        txt = "Dana Miller"
                        BICP1.SetPropText(i, txt)
                    Case BICPLib.enumNoteType.cpntToComp
                        txt = "Contoso Ltd."
                        BICP1.SetPropText(i, txt)
                    Case BICPLib.enumNoteType.cpntToPhone
                        txt = "7654321"
                        BICP1.SetPropText(i, txt)
                    Case BICPLib.enumNoteType.cpntToFax
                        txt = "8765432"
                        BICP1.SetPropText(i, txt)
                    Case BICPLib.enumNoteType.cpntSubj
                        txt = "Meeting"
                        BICP1.SetPropText(i, txt)
                    Case BICPLib.enumNoteType.cpntComm
                        ' The comment box is set to an empty string rather than skipped, so any
                        ' text the template held there is replaced.
                        txt = ""
                        BICP1.SetPropText(i, txt)
                End Select
            End If
        Loop While BICP1.FindNext(i)

        ' The variable is reused for the output path. The template is now reached only through the
        ' handle i.
        cpgFileName = Application.StartupPath
        cpgFileName = cpgFileName + "\Blice1.tif"

        ' Keep the save ahead of CloseCpg, since both take the handle i from LoadCpgFile. Its
        ' result tells whether Blice1.tif was written.
        saved = BICP1.SaveCpgToTiff(i, cpgFileName, tifOptions, 0)
        BICP1.CloseCpg(i)
        ' Both outcomes end with a message box. The handle is already closed on either path.
        If Not saved Then
            MessageBox.Show("Blice1.tif could not be generated in same directory where the .exe file is.", "Error", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        MessageBox.Show("Blice1.tif is generated in same directory where the .exe file is.", "Information", _
            MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Example_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs on form load, so the flag is already set before any menu item can call the
        ' component.
        BICP1.SetColorFlag(True)
    End Sub

    Private Sub exitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub OnlineHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineHelpToolStripMenuItem.Click
        ' Process.Start hands the address to the system's default handler.
        System.Diagnostics.Process.Start("http://www.vendor.example/Help/Tools/Coverpage%20webhelp/WebHelp/Fax_Cover_Page_Generator_Help.htm")
    End Sub

End Class
