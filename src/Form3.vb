' Builds a card on screen from text boxes, a loaded photo and a QR code of the ID, then saves the
' card as an image. Each text box's TextChanged handler copies its text into a matching label on
' Pic_ALL, and the ID box also re-encodes the QR picture. Form3_Load reparents the labels and
' pictures onto Pic_ALL, which saving needs because only Pic_ALL is rendered. The mouse handlers
' share the drag fields so the form can be dragged, and a click opens a page only if the form was
' not moved.
Imports System.IO
Imports MessagingToolkit.QRCode.Codec


Public Class Form3

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PicVisage.Location = New System.Drawing.Point(32, 110)
        PicQRcode.Location = New System.Drawing.Point(440, 185)
        Label_ID.Location = New System.Drawing.Point(330, 65)
        Label_NAME.Location = New System.Drawing.Point(240, 135)
        Label_USERNAME.Location = New System.Drawing.Point(240, 180)
        Label_LOCALE.Location = New System.Drawing.Point(325, 225)
        Label_GENDER.Location = New System.Drawing.Point(235, 225)


        ' Set PARENT.
        Label_ID.Parent = Pic_ALL
        Label_LOCALE.Parent = Pic_ALL
        Label_NAME.Parent = Pic_ALL
        Label_USERNAME.Parent = Pic_ALL
        Label_GENDER.Parent = Pic_ALL
        PicVisage.Parent = Pic_ALL
        PicQRcode.Parent = Pic_ALL
    End Sub
    ''' <summary>
    ''' A click on the bare form opens the link; the release that ends a drag which moved the form does not.
    ''' </summary>
    Private Sub Form3_MouseClick(sender As Object, e As MouseEventArgs) Handles MyBase.MouseClick
        If Me.Location <> dragStart Then Exit Sub
        Dim webAddress As String = "https://www.youtube.com/channel/EXAMPLE_CHANNEL"
        Process.Start(webAddress)
    End Sub
    'Form Drag code starts here *****
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Dim dragStart As Point
    Private Sub Form3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        drag = True
        ' Recorded so that Form3_MouseClick can tell a drag from a plain click.
        dragStart = Me.Location
        ' This is the offset from the form's corner to the cursor. For example, cursor X 500 with
        ' Left 300 gives 200, so moving the cursor to 600 sets Left to 400 and the grab point
        ' stays under the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub Form3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Form3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        drag = False
    End Sub
    '///**  Form Drag code Ends here  **///

#Region "C R U D  A N D  C A L C U L"
    '///**  Functions Section Starts Here **///
    Private Sub BTNCLEAR_Click(sender As Object, e As EventArgs) Handles BTNCLEAR.Click
        Txt_id.Clear()
        TxtName.Clear()
        Txt_userName.Clear()
        Txt_gender.Clear()
        TxtLocale.Clear()

    End Sub
    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        Dim [OF] As OpenFileDialog = New OpenFileDialog
        With [OF]
            .Title = "OPEN PICTUR FILE"
            .Filter = "JPG FILES|*.jpg|PNG FILES|*.png"
            If .ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            PicVisage.Load(.FileName)
        End With
    End Sub
    Private Sub BTNSAVE_Click(sender As Object, e As EventArgs) Handles BTNSAVE.Click
        Dim SF As SaveFileDialog = New SaveFileDialog
        With SF
            .Title = "SAVE  FILE"
            .Filter = "JPG FILES|*.jpg|PNG FILES|*.png"
            If .ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' The bitmap is the size of Pic_ALL, and DrawToBitmap includes its child controls, so
            ' the file holds the labels, photo and QR code.
            Dim bmp As Bitmap = New Bitmap(Pic_ALL.Width, Pic_ALL.Height)
            Pic_ALL.DrawToBitmap(bmp, Pic_ALL.ClientRectangle)
            ' FilterIndex counts from 1, so choosing PNG FILES gives 2 and saves PNG. Any other
            ' choice saves JPEG, whatever extension was typed.
            bmp.Save(.FileName, If(.FilterIndex = 2, Imaging.ImageFormat.Png, Imaging.ImageFormat.Jpeg))
            bmp.Dispose()
        End With

    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    '///**  Functions Section Ends Here **///
#End Region

    Private Sub Txt_gender_TextChanged(sender As Object, e As EventArgs) Handles Txt_gender.TextChanged
        Label_GENDER.Text = Txt_gender.Text

    End Sub
    Private Sub Txt_id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_id.KeyPress
        ' Only typed digits and Backspace get through. Every other key is marked handled and
        ' dropped.
        If Not ((e.KeyChar >= "0" AndAlso e.KeyChar <= "9") OrElse e.KeyChar = ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' One encoder is reused for every change to the ID text.
    ''' </summary>
    Private QR As New QRCodeEncoder
    Private Sub Txt_id_TextChanged(sender As Object, e As EventArgs) Handles Txt_id.TextChanged
        Label_ID.Text = Txt_id.Text
        Try
            ' The old image is disposed only after the new one is assigned, so the PictureBox
            ' never shows a disposed image. If Encode throws, the old image stays and the message
            ' is shown.
            Dim previous As Image = PicQRcode.Image
            PicQRcode.Image = QR.Encode(Txt_id.Text)
            If previous IsNot Nothing Then previous.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub Txt_userName_TextChanged(sender As Object, e As EventArgs) Handles Txt_userName.TextChanged
        Label_USERNAME.Text = Txt_userName.Text

    End Sub
    Private Sub TxtLocale_TextChanged(sender As Object, e As EventArgs) Handles TxtLocale.TextChanged
        Label_LOCALE.Text = TxtLocale.Text

    End Sub
    Private Sub TxtName_TextChanged(sender As Object, e As EventArgs) Handles TxtName.TextChanged
        Label_NAME.Text = TxtName.Text

    End Sub
    Private Sub Label_Title_Click(sender As Object, e As EventArgs) Handles Label_Title.Click
        Dim webAddress As String = "http://www.cardmaker.example/"
        Process.Start(webAddress)
    End Sub

End Class
