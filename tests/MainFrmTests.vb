Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports Xunit

' Each test drives mainFrm as the program runs it: the form shown, its buttons clicked,
' the Open dialog's FileOk raised as the dialog raises it, each message box closed.
Public Class MainFrmTests
    Implements IDisposable

    Private ReadOnly frm As New mainFrm()
    Private ReadOnly picture As String = Path.Combine(Path.GetTempPath(), "NordeTra.Tests.png")

    Public Sub New()
        ' The 40 by 30 size is what the load and convert tests check against, so it must match
        ' their expected sizes.
        Using bmp As New Bitmap(40, 30)
            bmp.Save(picture, Imaging.ImageFormat.Png)
        End Using
        ' Showing the form makes it visible, which the first test asserts, and gives the picture
        ' box and message boxes a running window to work in.
        frm.Show()
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance for each test and disposes it afterwards, so every test gets a
    ''' fresh form and picture file.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
        File.Delete(picture)
    End Sub

    ' Runs act and returns the text of the "Message" box it opens (Mono's MessageBoxForm keeps it in
    ' msgbox_text), closing it; Nothing if none opens.
    Private Function Answer(act As Action) As String
        Dim said As String = Nothing
        ' A Windows Forms timer ticks on the UI thread, but only while messages are pumped. A
        ' modal message box pumps them, so the tick can find and close the box while act is still
        ' blocked inside it.
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        If box.Text = "Message" Then
                            said = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                            box.Close()
                            ' Stops after the first match, so each tick closes at most one box.
                            Exit For
                        End If
                    Next
                End Sub
            closer.Start()
            ' The timer is started before act runs, so it is already waiting when the box blocks.
            ' If act opens nothing, disposing the timer leaves said as Nothing.
            act()
        End Using
        Return said
    End Function

    Private Function Browse(file As String) As String
        frm.openImage.FileName = file
        ' OnFileOk is protected, so reflection calls it on the form's dialog. This raises FileOk
        ' with the chosen FileName without showing the dialog.
        Dim onFileOk As MethodInfo = GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim said As String = Answer(Sub() onFileOk.Invoke(frm.openImage, {New CancelEventArgs()}))
        ' The picture box loads ImageLocation in the background, showing InitialImage meanwhile.
        Do While frm.imgContainer.Image Is frm.imgContainer.InitialImage
            ' DoEvents lets the background load finish on the UI thread. After a refused file, the
            ' earlier picture is still shown, so the loop ends at once.
            Application.DoEvents()
        Loop
        Return said
    End Function

    Private Function Click(button As Button) As String
        Return Answer(AddressOf button.PerformClick)
    End Function

    <Fact>
    Public Sub StartShowsTheWindowWithItsResources()
        Assert.True(frm.Visible)
        Assert.NotNull(frm.Icon)
        Assert.NotNull(frm.btnDonate.BackgroundImage)
    End Sub

    <Fact>
    Public Sub BrowseImageLoadsAPictureAndRefusesAnyOtherFile()
        Assert.Null(Browse(picture))
        Assert.Equal(picture, frm.imgContainer.ImageLocation)
        Assert.Equal(New Size(40, 30), frm.imgContainer.Image.Size)

        Dim text As String = Path.ChangeExtension(picture, ".txt")
        File.WriteAllText(text, "no picture")
        Assert.Equal("Not A Valid Image!", Browse(text))
        File.Delete(text)
        ' The refused file leaves the earlier picture's location in place.
        Assert.Equal(picture, frm.imgContainer.ImageLocation)
    End Sub

    <Fact>
    Public Sub ConvertPutsThePicturesBase64InTheResultBox()
        Browse(picture)
        Assert.Equal("Image converted to text.", Click(frm.btnConvert))
        ' Decoding the Base64 back into a 40 by 30 image shows the text holds the whole picture.
        Using decoded As Image = Image.FromStream(New MemoryStream(Convert.FromBase64String(frm.txtResult.Text)))
            Assert.Equal(New Size(40, 30), decoded.Size)
        End Using
    End Sub

    <Fact>
    Public Sub CopyBase64TextPutsTheSameTextOnTheClipboard()
        Browse(picture)
        Click(frm.btnConvert)
        Assert.Equal("Text Code Copied.", Click(frm.btnCopyText))
        Assert.Equal(frm.txtResult.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub CopyHtmlTagPutsAnImgTagTypedByTheFilesExtensionOnTheClipboard()
        Browse(picture)
        Click(frm.btnConvert)
        Assert.Equal("Embed Code Copied.", Click(frm.btnHtml))
        ' For NordeTra.Tests.png the tag's type is image/png.
        Assert.Equal("<img src=""data:image/png;base64," & frm.txtResult.Text & """>", Clipboard.GetText())

        Dim bare As String = Path.Combine(Path.GetTempPath(), "NordeTra")
        ' Overwrite is on, so a copy left over from an earlier run doesn't make the copy fail.
        File.Copy(picture, bare, True)
        Browse(bare)
        Assert.Equal("Embed Code Copied.", Click(frm.btnHtml))
        ' A file with no extension gives an empty type, leaving just image/.
        Assert.Equal("<img src=""data:image/;base64," & frm.txtResult.Text & """>", Clipboard.GetText())
        File.Delete(bare)
    End Sub

    <Fact>
    Public Sub WithNoPictureEachButtonSaysNotAValidImageAndChangesNothing()
        ' Seeding the clipboard lets the test show that none of the buttons wrote to it.
        Clipboard.SetText("before")
        For Each button As Button In {frm.btnConvert, frm.btnCopyText, frm.btnHtml}
            Assert.Equal("Not A Valid Image!", Click(button))
        Next
        Assert.Equal("", frm.txtResult.Text)
        Assert.Equal("before", Clipboard.GetText())
    End Sub
End Class
