Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports MY_New_Id
Imports App = MY_New_Id.My
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance for each test, so the constructor shows the MDI parent and Dispose
''' destroys it. The assembly attribute runs tests one at a time because they share the My.Forms
''' default instances and the global cursor position.
''' </summary>
Public Class CardTests
    Implements IDisposable

    Private ReadOnly Forms As App.MyProject.MyForms = App.MyProject.Forms
    ''' <summary>
    ''' Read once per test instance. The tests then expect Forms.Form2 and Forms.Form3 to return the
    ''' same cards that the menu items opened inside this parent.
    ''' </summary>
    Private ReadOnly Parent As MDIParent1 = Forms.MDIParent1

    Public Sub New()
        Parent.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Parent.Dispose()
    End Sub

    ' Raises a control's event as Windows Forms does, through its protected On... method.
    Private Shared Sub Raise(target As Control, eventName As String, args As EventArgs)
        ' The overload on Control is found by exact argument type, so "KeyPress" with
        ' KeyPressEventArgs resolves to OnKeyPress(KeyPressEventArgs). Invoking it runs the
        ' handlers the forms attached, and changes they make to args, such as Handled, remain
        ' visible to the caller. A mismatched name or type makes GetMethod return Nothing, and
        ' Invoke then fails.
        GetType(Control).GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    Private Shared Sub AssertShows(box As TextBox, label As Label, text As String)
        box.Text = text
        ' The label must already match right after the assignment, so the form has to copy the
        ' text synchronously from the box's change event.
        Assert.Equal(text, label.Text)
    End Sub

    Private Shared Sub AssertIdAndQr(box As TextBox, label As Label, qr As PictureBox)
        AssertShows(box, label, "1234")
        Dim first As Image = qr.Image
        Assert.NotNull(first)
        AssertShows(box, label, "98765")
        Assert.NotNull(qr.Image)
        ' NotSame compares references, so typing a new id must put a new Image object in the box,
        ' not just redraw the old one.
        Assert.NotSame(first, qr.Image)
    End Sub

    Private Shared Sub AssertDigitsOnly(box As TextBox)
        ' Digits and Backspace must stay unhandled so they reach the box. The message carries the
        ' character code because control characters do not print.
        For Each key As Char In "0591" & ControlChars.Back
            Dim args As New KeyPressEventArgs(key)
            Raise(box, "KeyPress", args)
            Assert.False(args.Handled, "stopped " & AscW(key))
        Next
        ' Letters, punctuation, space and Enter must all be marked Handled, which drops them.
        For Each key As Char In "a/:- " & ControlChars.Cr
            Dim args As New KeyPressEventArgs(key)
            Raise(box, "KeyPress", args)
            Assert.True(args.Handled, "let through " & AscW(key))
        Next
    End Sub

    Private Shared Sub AssertClears(clear As Button, boxes As TextBox(), labels As Label(), photo As PictureBox)
        For i As Integer = 0 To boxes.Length - 1
            ' Each box is filled first so that clearing shows up on both the box and its label.
            AssertShows(boxes(i), labels(i), "42")
        Next
        ' Same reference afterwards proves the clear button neither resets nor replaces the photo.
        Dim picture As New Bitmap(4, 4)
        photo.Image = picture
        clear.PerformClick()
        For i As Integer = 0 To boxes.Length - 1
            Assert.Equal("", boxes(i).Text)
            Assert.Equal("", labels(i).Text)
        Next
        Assert.Same(picture, photo.Image)
    End Sub

    Private Shared Sub AssertCloses(card As Form, close As Button)
        close.PerformClick()
        ' Clicking close must leave the form disposed, not merely hidden.
        Assert.True(card.IsDisposed)
    End Sub

    Private Shared Sub AssertDrags(card As Form)
        ' The event coordinates stay at (5,5) throughout, so the card can only move by following
        ' Cursor.Position. Starting at (10,20), a cursor move from (300,300) to (330,350) must put
        ' it at (40,70).
        Dim mouse As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
        card.Location = New Point(10, 20)
        Dim start As Point = card.Location
        Cursor.Position = New Point(300, 300)
        Raise(card, "MouseDown", mouse)
        Cursor.Position = New Point(330, 350)
        Raise(card, "MouseMove", mouse)
        Assert.Equal(New Point(start.X + 30, start.Y + 50), card.Location)
        ' Windows raises MouseClick on the release, before MouseUp; after a drag it opens no link
        ' (under Mono Process.Start would throw here).
        Raise(card, "MouseClick", mouse)
        Raise(card, "MouseUp", mouse)
        ' After the release, a further cursor move to (200,200) must leave the card at (40,70),
        ' proving the drag ends on MouseUp.
        Cursor.Position = New Point(200, 200)
        Raise(card, "MouseMove", mouse)
        Assert.Equal(New Point(start.X + 30, start.Y + 50), card.Location)
    End Sub

    <Fact>
    Public Sub StartOpensTheMdiWindow()
        Dim application As App.MyApplication = App.MyProject.Application
        ' OnCreateMainForm and MainForm are protected, so reflection runs the start-up step and
        ' reads back the form it chose, which must be the shared MDIParent1 instance.
        GetType(App.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(application, Nothing)
        Dim mainForm As Object = application.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(application)
        Assert.Same(Parent, mainForm)
    End Sub

    <Fact>
    Public Sub MenuOpensCardsInsideAndCloseClosesAll()
        Parent.FacebookMenu.PerformClick()
        Dim facebook As Form3 = Forms.Form3
        Assert.Same(Parent, facebook.MdiParent)
        Assert.True(facebook.Visible)
        Parent.GoogleMenu.PerformClick()
        Dim google As Form2 = Forms.Form2
        Assert.Same(Parent, google.MdiParent)
        Assert.True(google.Visible)
        ' Closing the parent must also dispose every MDI child it holds.
        Parent.CloseMenu.PerformClick()
        Assert.True(Parent.IsDisposed)
        Assert.True(facebook.IsDisposed)
        Assert.True(google.IsDisposed)
    End Sub

    Private Function OpenGoogle() As Form2
        Parent.GoogleMenu.PerformClick()
        Return Forms.Form2
    End Function

    Private Function OpenFacebook() As Form3
        Parent.FacebookMenu.PerformClick()
        Return Forms.Form3
    End Function

    <Fact>
    Public Sub GoogleCardShowsTheFieldsAndQr()
        Dim card As Form2 = OpenGoogle()
        AssertIdAndQr(card.txt_Id, card.Label_id, card.Pic_QRCode)
        AssertShows(card.txt_Name, card.Label_name, "Ada Lovelace")
        AssertShows(card.txt_NickName, card.Label_nickname, "ada")
        AssertShows(card.txt_Gender, card.Label_Gender, "F")
        AssertShows(card.txt_Location, card.Label_Location, "London")
        ' Setting Value moves the picker; the raised TextChanged is what copies the date into the
        ' label. Checking for "2011" keeps the assertion independent of the date format.
        card.DTP_JOINED.Value = New Date(2011, 6, 28)
        ' Mono raises only ValueChanged when the date changes; Windows also raises TextChanged.
        Raise(card.DTP_JOINED, "TextChanged", EventArgs.Empty)
        Assert.Equal(card.DTP_JOINED.Text, card.Label_joined.Text)
        Assert.Contains("2011", card.Label_joined.Text)
    End Sub

    <Fact>
    Public Sub GoogleIdTakesDigitsAndBackspaceOnly()
        AssertDigitsOnly(OpenGoogle().txt_Id)
    End Sub

    <Fact>
    Public Sub GoogleClearEmptiesBoxesButKeepsJoinDateAndPhoto()
        Dim card As Form2 = OpenGoogle()
        ' A marker text shows whether clearing touches the join-date label, which it must not.
        card.Label_joined.Text = "joined"
        AssertClears(card.btn_cancel, {card.txt_Id, card.txt_Name, card.txt_NickName, card.txt_Gender, card.txt_Location},
                     {card.Label_id, card.Label_name, card.Label_nickname, card.Label_Gender, card.Label_Location}, card.Pic_visage)
        Assert.Equal("joined", card.Label_joined.Text)
    End Sub

    <Fact>
    Public Sub GoogleCloseButtonClosesTheCard()
        Dim card As Form2 = OpenGoogle()
        AssertCloses(card, card.btn_close)
    End Sub

    <Fact>
    Public Sub GoogleCardDragsWithTheMouse()
        ' The Facebook test below repeats this drag check on Form3.
        AssertDrags(OpenGoogle())
    End Sub

    <Fact>
    Public Sub FacebookCardShowsTheFieldsAndQr()
        Dim card As Form3 = OpenFacebook()
        AssertIdAndQr(card.Txt_id, card.Label_ID, card.PicQRcode)
        AssertShows(card.TxtName, card.Label_NAME, "Alan Turing")
        AssertShows(card.Txt_userName, card.Label_USERNAME, "alan")
        AssertShows(card.Txt_gender, card.Label_GENDER, "M")
        AssertShows(card.TxtLocale, card.Label_LOCALE, "en_GB")
    End Sub

    <Fact>
    Public Sub FacebookIdTakesDigitsAndBackspaceOnly()
        AssertDigitsOnly(OpenFacebook().Txt_id)
    End Sub

    <Fact>
    Public Sub FacebookClearEmptiesBoxesButKeepsPhoto()
        Dim card As Form3 = OpenFacebook()
        ' Form3 has no join-date label, so only boxes, labels and photo are checked.
        AssertClears(card.BTNCLEAR, {card.Txt_id, card.TxtName, card.Txt_userName, card.Txt_gender, card.TxtLocale},
                     {card.Label_ID, card.Label_NAME, card.Label_USERNAME, card.Label_GENDER, card.Label_LOCALE}, card.PicVisage)
    End Sub

    <Fact>
    Public Sub FacebookCloseButtonClosesTheCard()
        Dim card As Form3 = OpenFacebook()
        AssertCloses(card, card.btnClose)
    End Sub

    <Fact>
    Public Sub FacebookCardDragsWithTheMouse()
        AssertDrags(OpenFacebook())
    End Sub
End Class
