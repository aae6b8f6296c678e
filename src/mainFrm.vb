' Loads a picture picked in a file dialog into a picture box after checking that it can be
' decoded, then turns it into Base64 text for the result box, the clipboard, or an HTML img tag
' with a data URI. Each button re-encodes the current image through ImageToString, and the
' handlers treat its literal return "False" as failure. A browser control loads an ad page when
' the form opens and again on each timer tick.
Imports System.IO
Imports System.ComponentModel
Public Class mainFrm
    Private navigating As Boolean = False

    Private Sub mainFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        webAds.Navigate("http://ads.developer.example/ads/")
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Reloads the same page on every tick, so the refresh rate is set by the timer's interval.
        webAds.Navigate("http://ads.developer.example/ads/")
    End Sub

    Private Sub webAds_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles webAds.DocumentCompleted
        ' Each completed navigation yields a new Document object, so the mouse handler is attached
        ' again after every load.
        AddHandler webAds.Document.MouseUp, AddressOf webAdsDocument_MouseUp
    End Sub

    Public Sub webAdsDocument_MouseUp()

    End Sub

    Private Sub ToolStripStatusLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel1.Click
        Process.Start("http://www.developer.example")
    End Sub

    Private Sub btnDonate_Click(sender As Object, e As EventArgs) Handles btnDonate.Click
        Process.Start("http://www.paypal.me/exampleuser")
    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        openImage.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs only after the user confirms a file, and the image is shown only if it decodes; other
    ''' errors, such as an unreadable file, are reported by their message.
    ''' </summary>
    Private Sub openImage_FileOk(sender As Object, e As CancelEventArgs) Handles openImage.FileOk
        Try
            Dim imagePath As String = openImage.FileName
            If IsValidImage(imagePath) Then
                imgContainer.ImageLocation = imagePath
            Else
                MsgBox("Not A Valid Image!", MsgBoxStyle.Exclamation, "Message")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        End Try
    End Sub

    Private Sub btnConvert_Click(sender As Object, e As EventArgs) Handles btnConvert.Click
        Dim text As String = ImageToString(imgContainer.Image)
        If text <> "False" Then
            txtResult.Text = text
            MsgBox("Image converted to text.", MsgBoxStyle.Information, "Message")
        Else
            MsgBox("Not A Valid Image!", MsgBoxStyle.Exclamation, "Message")
        End If
    End Sub

    ''' <summary>
    ''' Saving in the image's own RawFormat keeps its original encoding rather than converting it.
    ''' Any exception, including no image loaded (im is Nothing), returns "False" instead of Base64.
    ''' </summary>
    Public Function ImageToString(im As Image) As String
        Dim encoded As String = ""
        Try
            Dim ms As MemoryStream = New MemoryStream()
            im.Save(ms, im.RawFormat)
            encoded = Convert.ToBase64String(ms.ToArray())
        Catch e As Exception
            Return "False"
        End Try
        Return encoded
    End Function

    ''' <summary>
    ''' Image.FromFile raises OutOfMemoryException for data GDI+ cannot decode; only that case
    ''' returns False, and other exceptions reach the caller. Disposing at once releases the file.
    ''' </summary>
    Public Function IsValidImage(filename As String) As Boolean
        Try
            Dim img As Image = Image.FromFile(filename)
            img.Dispose()
        Catch ex As OutOfMemoryException
            Return False
        End Try
        Return True
    End Function

    Private Sub btnCopyText_Click(sender As Object, e As EventArgs) Handles btnCopyText.Click
        ' Encodes again rather than reading txtResult, so copying works before Convert is pressed.
        Dim text As String = ImageToString(imgContainer.Image)
        If text <> "False" Then
            My.Computer.Clipboard.SetText(text)
            MsgBox("Text Code Copied.", MsgBoxStyle.Information, "Message")
        Else
            MsgBox("Not A Valid Image!", MsgBoxStyle.Exclamation, "Message")
        End If
    End Sub

    Private Sub btnHtml_Click(sender As Object, e As EventArgs) Handles btnHtml.Click
        Dim text As String = ImageToString(imgContainer.Image)
        If text <> "False" Then
            ' GetExtension keeps the leading dot, for example ".jpg".
            Dim format As String = Path.GetExtension(imgContainer.ImageLocation)
            ' The MIME subtype is the file extension minus its dot, so ".png" gives
            ' "data:image/png;base64,..." and a name with no extension an empty subtype. This relies
            ' on ImageLocation being set by openImage_FileOk.
            Dim tag As String = "<img src=""data:image/" & Mid(format, 2) & ";base64," & text & """>"
            My.Computer.Clipboard.SetText(tag)
            MsgBox("Embed Code Copied.", MsgBoxStyle.Information, "Message")
        Else
            MsgBox("Not A Valid Image!", MsgBoxStyle.Exclamation, "Message")
        End If
    End Sub
End Class
