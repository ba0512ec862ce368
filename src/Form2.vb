' Builds a profile card image on a draggable form. Text boxes copy their text into labels laid
' over the picture box Pic_full, and the ID text is also encoded as a QR code image. A photo can
' be loaded into the card, and the whole card can be saved as a JPEG or PNG file. The mouse
' handlers share the drag state: MouseDown records the grip, MouseMove moves the form, MouseUp
' ends the drag, and MouseClick uses the start location to tell a click from a drag.
Imports MessagingToolkit.QRCode.Codec

Public Class Form2
    ''' <summary>
    ''' MouseDown sets this flag and MouseUp clears it; MouseMove moves the form only while it is
    ''' True.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' These hold the cursor's offset from the form's top-left corner at press time, so the form
    ''' keeps the same grip point. Example: if the form's Left is 100 and the cursor X is 130,
    ''' mousex is 30; when the cursor moves to 200, Left becomes 170.
    ''' </summary>
    Dim mousex, mousey As Integer
    ''' <summary>
    ''' Holds the form location at MouseDown, which MouseClick compares against.
    ''' </summary>
    Dim dragStart As Point
    ''' <summary>
    ''' One encoder is reused for every change to the ID.
    ''' </summary>
    Dim QR As New QRCodeEncoder
    Private Sub Form2_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        ' The release that ends a drag which moved the form is no click on the link.
        If Me.Location <> dragStart Then Return
        ' The address is opened with the shell, so the default handler for web links opens it.
        Dim myurl As String = "https://www.youtube.com/channel/UCexamplechannel"
        Process.Start(myurl)

    End Sub

    Private Sub Form2_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        drag = True
        dragStart = Me.Location
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub Form2_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If (drag) Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub Form2_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        drag = False

    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These coordinates are kept as they are when the controls are reparented below, so they
        ' end up relative to Pic_full.
        Pic_visage.Location = New Point(15, 105)
        Pic_QRCode.Location = New Point(490, 212)
        Label_id.Location = New Point(395, 60)
        Label_name.Location = New Point(190, 120)
        Label_nickname.Location = New Point(190, 170)
        Label_Location.Location = New Point(290, 215)
        Label_joined.Location = New Point(190, 270)
        Label_Gender.Location = New Point(190, 215)

        ' Making Pic_full the parent lets these controls draw over the card picture and appear in
        ' its DrawToBitmap output.
        Label_id.Parent = Pic_full
        Label_name.Parent = Pic_full
        Label_nickname.Parent = Pic_full
        Label_Gender.Parent = Pic_full
        Label_Location.Parent = Pic_full
        Label_joined.Parent = Pic_full
        Pic_QRCode.Parent = Pic_full
        Pic_visage.Parent = Pic_full
    End Sub

    Private Sub btn_close_Click(sender As Object, e As EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Private Sub txt_Id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Id.KeyPress
        ' Typed digits and Backspace pass through; any other keystroke is marked handled and
        ' dropped.
        If (e.KeyChar < "0" OrElse e.KeyChar > "9") AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub txt_Id_TextChanged(sender As Object, e As EventArgs) Handles txt_Id.TextChanged
        Label_id.Text = txt_Id.Text
        Try
            ' The old image is disposed only after the new one is assigned. If Encode throws, the
            ' previous QR image stays shown.
            Dim previous As Image = Pic_QRCode.Image
            Pic_QRCode.Image = QR.Encode(txt_Id.Text)
            If previous IsNot Nothing Then previous.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub txt_Name_TextChanged(sender As Object, e As EventArgs) Handles txt_Name.TextChanged
        Label_name.Text = txt_Name.Text
    End Sub

    Private Sub txt_Gender_TextChanged(sender As Object, e As EventArgs) Handles txt_Gender.TextChanged
        Label_Gender.Text = txt_Gender.Text
    End Sub

    Private Sub txt_Location_TextChanged(sender As Object, e As EventArgs) Handles txt_Location.TextChanged
        Label_Location.Text = txt_Location.Text
    End Sub

    Private Sub txt_NickName_TextChanged(sender As Object, e As EventArgs) Handles txt_NickName.TextChanged
        Label_nickname.Text = txt_NickName.Text
    End Sub

    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click
        ' Clearing each box raises its TextChanged handler, which empties the matching label and,
        ' for the ID, re-encodes the QR code.
        txt_Id.Clear()
        txt_Location.Clear()
        txt_NickName.Clear()
        txt_Name.Clear()
        txt_Gender.Clear()


    End Sub

    Private Sub DTP_JOINED_TextChanged(sender As Object, e As EventArgs) Handles DTP_JOINED.TextChanged
        Label_joined.Text = DTP_JOINED.Text
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Dim dialog As New SaveFileDialog With {
            .Title = "SAVE  FILE",
            .Filter = "JPG FILES|*.jpg|PNG FILES|*.png"
        }
        If dialog.ShowDialog() <> DialogResult.OK Then
            Return
        End If
        ' The bitmap matches the size of Pic_full. FilterIndex is 1-based, so 2 means PNG and any
        ' other value saves as JPEG.
        Dim bmp As New Bitmap(Pic_full.Width, Pic_full.Height)
        Pic_full.DrawToBitmap(bmp, Pic_full.ClientRectangle)
        bmp.Save(dialog.FileName, If(dialog.FilterIndex = 2, Imaging.ImageFormat.Png, Imaging.ImageFormat.Jpeg))
        bmp.Dispose()
    End Sub

    Private Sub BtnLoad_Click(sender As Object, e As EventArgs) Handles BtnLoad.Click
        Dim dialog As New OpenFileDialog With {
             .Title = "OPEN PICTUR FILE",
            .Filter = "JPG FILES|*.jpg|PNG FILES|*.png"
        }
        If dialog.ShowDialog() <> DialogResult.OK Then
            Return
        End If
        ' The photo is loaded from the chosen path before this handler returns.
        Pic_visage.Load(dialog.FileName)
    End Sub

    Private Sub Label_title_Click(sender As Object, e As EventArgs) Handles Label_title.Click
        Dim myurl As String = "http://www.profile-site.example/"
        Process.Start(myurl)
    End Sub

End Class
