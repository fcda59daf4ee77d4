Imports System.IO
Imports System.Windows.Forms
Imports DEMO

''' <summary>The appendix, the user's guide and About.</summary>
Public Class AppendixTests
    Implements IDisposable

    ''' <summary>
    ''' Each test class instance builds its own Window, and Dispose releases it, so no form state
    ''' carries over from one test to the next.
    ''' </summary>
    Private ReadOnly window As New Window()

    ''' <summary>
    ''' The constructor writes a one-line PDF and a 40 by 30 PNG with the same base name into the
    ''' data folder, then calls ReaderFolder.Install; the picture's width is what the first test
    ''' waits for.
    ''' </summary>
    Public Sub New()
        Seed.Student("Adams")
        File.WriteAllText(DataFolder.Folder & "/PDF/Form A.pdf", "%PDF-1.4")
        Using picture As New Drawing.Bitmap(40, 30)
            picture.Save(DataFolder.Folder & "/PNG/Form A.png", Drawing.Imaging.ImageFormat.Png)
        End Using
        ReaderFolder.Install()
    End Sub

    ''' <summary>
    ''' Dispose undoes the constructor in reverse: the window first, then both seeded files, then
    ''' the reader folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
        File.Delete(DataFolder.Folder & "/PDF/Form A.pdf")
        File.Delete(DataFolder.Folder & "/PNG/Form A.png")
        ReaderFolder.Remove()
    End Sub

    <Fact>
    Public Sub TheAppendixListsTheFormsShowsThePictureAndPrintsThroughTheReader()
        Dim form = window.Open()
        window.Show(form.pgeAppendix)
        Assert.Contains("Form A.pdf", form.lstAppendix.Items.Cast(Of String)())

        form.btnPrintAppendix.PerformClick()
        ' Printing with no list selection yields exactly this one prompt.
        Assert.Equal({"Please select a form."}, window.Messages)

        form.lstAppendix.SelectedItem = "Form A.pdf"
        ' OnClick is protected, so reflection raises the list's click as a mouse would; that click
        ' is what loads the matching picture.
        form.lstAppendix.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.lstAppendix, {EventArgs.Empty})
        Dim waited = Stopwatch.StartNew()
        ' The loop pumps messages until the picture box holds an image 40 pixels wide, the
        ' constructor's PNG. It gives up after ten seconds, so the next assert fails instead of
        ' the test hanging.
        While (form.pdfPictureBox.Image Is Nothing OrElse form.pdfPictureBox.Image.Width <> 40) AndAlso waited.ElapsedMilliseconds < 10000
            Application.DoEvents()
        End While
        Assert.Equal(New Drawing.Size(40, 30), form.pdfPictureBox.Image.Size)

        form.btnPrintAppendix.PerformClick()
        ' The assert checks only the end of the record from ReaderFolder.Printed: the selected
        ' PDF's path under the PDF folder.
        Assert.EndsWith("PDF\Form A.pdf: exists", ReaderFolder.Printed())
    End Sub

    <Fact>
    Public Sub WithNoReaderPrintSaysSo()
        ' The reader is removed before the form opens. Dispose calls Remove again after the test.
        ReaderFolder.Remove()
        Dim form = window.Open()
        window.Show(form.pgeAppendix)
        form.lstAppendix.SelectedItem = "Form A.pdf"

        form.btnPrintAppendix.PerformClick()

        Assert.Equal({"Acrobat Reader not found, please install."}, window.Messages)
    End Sub

    <Fact>
    Public Sub TheUsersGuideOpensInTheReader()
        Dim form = window.Open()

        form.btnUsersGuide.PerformClick()

        Assert.EndsWith("Help\DEMO_Help.pdf: exists", ReaderFolder.Printed())
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutBox()
        Dim form = window.Open()

        form.btnAbout.PerformClick()

        Assert.Equal({"About DEMO"}, window.Messages)
    End Sub
End Class
