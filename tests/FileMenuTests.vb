Imports System.IO
Imports BitMiracle.LibTiff.Classic

Public Class FileMenuTests

    ''' <summary>
    ''' Export overwrites this file for each case and puts its shipped text back afterwards, so
    ''' every test starts from the same template.
    ''' </summary>
    Private Shared ReadOnly Template As String = Path.Combine(Application.StartupPath, "Briretix1.cpg")
    Private Shared ReadOnly Output As String = Path.Combine(Application.StartupPath, "Blice1.tif")

    ' Clicks File > Export with the template's file as given (Nothing: no file) and returns the
    ' caption of the message box that it showed, if any.
    Private Shared Function Export(ByVal templateText As String) As String
        ' Stays Nothing when no message box appears before the click returns, which the
        ' unparseable-template test relies on.
        Dim caption As String = Nothing
        ' The shipped text is read before anything changes, so the Finally block can restore the
        ' template even after it was deleted.
        Dim shipped As String = File.ReadAllText(Template)
        ' Clears any earlier output so the tests that expect no file are not misled by a previous
        ' run.
        If File.Exists(Output) Then File.Delete(Output)
        Try
            If templateText Is Nothing Then File.Delete(Template) Else File.WriteAllText(Template, templateText)
            Using mainForm As Form = ProgramTests.CreateMainForm()
                mainForm.Show()
                ' The menu click blocks inside the message box's modal loop, and that loop fires
                ' this polling timer. The timer records the caption and closes the box, which lets
                ' the click return. Disposing the timer ends the polling.
                Using ProgramTests.WhenShown(Function(open) open.GetType().Name = "MessageBoxForm",
                                             Sub(box)
                                                 caption = box.Text
                                                 box.Close()
                                             End Sub)
                    ProgramTests.ClickMenu(mainForm, "exportToolStripMenuItem")
                End Using
            End Using
        Finally
            File.WriteAllText(Template, shipped)
        End Try
        Return caption
    End Function

    ' The shipped template saved through the main form's control, filled by cover-page type.
    Private Shared Function SavePage(ByVal fileName As String, ByVal texts As Dictionary(Of Integer, String)) As Byte()
        Using mainForm As Form = ProgramTests.CreateMainForm()
            mainForm.Show()
            Dim control As AxBICPLib.AxBiCp = CType(mainForm.Controls("BICP1"), AxBICPLib.AxBiCp)
            ' Runs the body once before the first FindNext call. Notes whose cover-page type has
            ' no key keep their template text.
            Dim cpg As Long = control.LoadCpgFile(Template)
            control.FindFirst(cpg)
            Do
                If control.GetPropObjType() = BICPLib.enumObjectType.cpotNote AndAlso texts.ContainsKey(control.GetPropCpType()) Then
                    control.SetPropText(cpg, texts(control.GetPropCpType()))
                End If
            Loop While control.FindNext(cpg)
            control.SaveCpgToTiff(cpg, fileName, 13107300, 0)
            control.CloseCpg(cpg)
        End Using
        ' The bytes are read only after the page has been closed and the form disposed.
        Return File.ReadAllBytes(fileName)
    End Function

    <Fact>
    Public Sub ExportWritesTheFilledTemplateAsAColourLetterPage()
        ' Writing the template's own text back leaves it unchanged, so this is the normal export
        ' path.
        Assert.Equal("Information", Export(File.ReadAllText(Template)))

        Using tiff As Tiff = Tiff.Open(Output, "r")
            Assert.Equal(1700, tiff.GetField(TiffTag.IMAGEWIDTH)(0).ToInt())
            Assert.Equal(1100, tiff.GetField(TiffTag.IMAGELENGTH)(0).ToInt())
            Assert.Equal(Photometric.RGB, CType(tiff.GetField(TiffTag.PHOTOMETRIC)(0).ToInt(), Photometric))
        End Using
        ' Keys are cover-page types. Type 9 has no entry, and type 11 is set to empty text.
        Dim texts As New Dictionary(Of Integer, String) From {
            {1, "Alex Miller"}, {2, "Contoso Ltd."}, {3, "1234567"}, {4, "2345678"}, {5, "Dana Miller"},
            {6, "Contoso Ltd."}, {7, "7654321"}, {8, "8765432"}, {10, "Meeting"}, {11, ""}}
        Dim exported As Byte() = File.ReadAllBytes(Output)
        ' The output must match, byte for byte, the page filled with these texts. It must also
        ' differ from the unfilled page, which shows the filling took effect.
        Assert.Equal(SavePage(Path.Combine(Application.StartupPath, "Filled.tif"), texts), exported)
        Assert.NotEqual(SavePage(Path.Combine(Application.StartupPath, "Unfilled.tif"), New Dictionary(Of Integer, String)), exported)
    End Sub

    <Fact>
    Public Sub ExportWithoutTheTemplateWarnsAndWritesNothing()
        Assert.Equal("Warning", Export(Nothing))
        Assert.False(File.Exists(Output))
    End Sub

    <Fact>
    Public Sub ExportThatCannotWriteTheTiffSaysSo()
        ' A folder where the TIFF goes, which the save cannot write over.
        File.Delete(Output)
        ' File.Exists is false for a folder, so Export leaves the folder in place and the save
        ' fails.
        Directory.CreateDirectory(Output)
        Try
            Assert.Equal("Error", Export(File.ReadAllText(Template)))
        Finally
            Directory.Delete(Output)
        End Try
    End Sub

    <Fact>
    Public Sub ExportOfATemplateThatCannotBeParsedWritesNothing()
        ' A template that cannot be parsed shows no message box, so no caption is returned.
        Assert.Null(Export("2 edit-box 250 200"))
        Assert.False(File.Exists(Output))
    End Sub

    <Theory>
    <InlineData("templateEditorToolStripMenuItem", "Cover Page Template Editor")>
    <InlineData("templateFillerToolStripMenuItem", "Cover Page Template Filler")>
    Public Sub MenuItemOpensTheControlsWindow(ByVal item As String, ByVal title As String)
        Using mainForm As Form = ProgramTests.CreateMainForm()
            mainForm.Show()
            ProgramTests.ClickMenu(mainForm, item)
            ' Single throws unless exactly one open form has this title.
            Dim window As Form = Application.OpenForms.Cast(Of Form)().Single(Function(open) open.Text = title)
            window.Close()
        End Using
    End Sub

End Class
