<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtLocale = New System.Windows.Forms.TextBox()
        Me.Txt_gender = New System.Windows.Forms.TextBox()
        Me.Txt_userName = New System.Windows.Forms.TextBox()
        Me.TxtName = New System.Windows.Forms.TextBox()
        Me.Txt_id = New System.Windows.Forms.TextBox()
        Me.BTNSAVE = New System.Windows.Forms.Button()
        Me.BTNCLEAR = New System.Windows.Forms.Button()
        Me.Pic_ALL = New System.Windows.Forms.PictureBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.Label_Title = New System.Windows.Forms.Label()
        Me.Label_ID = New System.Windows.Forms.Label()
        Me.Label_NAME = New System.Windows.Forms.Label()
        Me.Label_USERNAME = New System.Windows.Forms.Label()
        Me.Label_GENDER = New System.Windows.Forms.Label()
        Me.Label_LOCALE = New System.Windows.Forms.Label()
        Me.PicVisage = New System.Windows.Forms.PictureBox()
        Me.PicQRcode = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Pic_ALL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicVisage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQRcode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtLocale)
        Me.GroupBox1.Controls.Add(Me.Txt_gender)
        Me.GroupBox1.Controls.Add(Me.Txt_userName)
        Me.GroupBox1.Controls.Add(Me.TxtName)
        Me.GroupBox1.Controls.Add(Me.Txt_id)
        Me.GroupBox1.Controls.Add(Me.BTNSAVE)
        Me.GroupBox1.Controls.Add(Me.BTNCLEAR)
        Me.GroupBox1.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkOrange
        Me.GroupBox1.Location = New System.Drawing.Point(12, 36)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(315, 268)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Edition"
        '
        'TxtLocale
        '
        Me.TxtLocale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtLocale.ForeColor = System.Drawing.Color.DarkOrange
        Me.TxtLocale.Location = New System.Drawing.Point(18, 196)
        Me.TxtLocale.Multiline = True
        Me.TxtLocale.Name = "TxtLocale"
        Me.TxtLocale.Size = New System.Drawing.Size(279, 31)
        Me.TxtLocale.TabIndex = 16
        '
        'Txt_gender
        '
        Me.Txt_gender.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_gender.ForeColor = System.Drawing.Color.DarkOrange
        Me.Txt_gender.Location = New System.Drawing.Point(19, 155)
        Me.Txt_gender.Multiline = True
        Me.Txt_gender.Name = "Txt_gender"
        Me.Txt_gender.Size = New System.Drawing.Size(279, 31)
        Me.Txt_gender.TabIndex = 15
        '
        'Txt_userName
        '
        Me.Txt_userName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_userName.ForeColor = System.Drawing.Color.DarkOrange
        Me.Txt_userName.Location = New System.Drawing.Point(20, 112)
        Me.Txt_userName.Multiline = True
        Me.Txt_userName.Name = "Txt_userName"
        Me.Txt_userName.Size = New System.Drawing.Size(279, 31)
        Me.Txt_userName.TabIndex = 14
        '
        'TxtName
        '
        Me.TxtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtName.ForeColor = System.Drawing.Color.DarkOrange
        Me.TxtName.Location = New System.Drawing.Point(21, 67)
        Me.TxtName.Multiline = True
        Me.TxtName.Name = "TxtName"
        Me.TxtName.Size = New System.Drawing.Size(279, 31)
        Me.TxtName.TabIndex = 13
        '
        'Txt_id
        '
        Me.Txt_id.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_id.ForeColor = System.Drawing.Color.DarkOrange
        Me.Txt_id.Location = New System.Drawing.Point(21, 23)
        Me.Txt_id.Multiline = True
        Me.Txt_id.Name = "Txt_id"
        Me.Txt_id.Size = New System.Drawing.Size(279, 31)
        Me.Txt_id.TabIndex = 12
        '
        'BTNSAVE
        '
        Me.BTNSAVE.Location = New System.Drawing.Point(233, 239)
        Me.BTNSAVE.Name = "BTNSAVE"
        Me.BTNSAVE.Size = New System.Drawing.Size(75, 23)
        Me.BTNSAVE.TabIndex = 4
        Me.BTNSAVE.Text = "SAVE"
        Me.BTNSAVE.UseVisualStyleBackColor = True
        '
        'BTNCLEAR
        '
        Me.BTNCLEAR.Location = New System.Drawing.Point(16, 239)
        Me.BTNCLEAR.Name = "BTNCLEAR"
        Me.BTNCLEAR.Size = New System.Drawing.Size(75, 23)
        Me.BTNCLEAR.TabIndex = 3
        Me.BTNCLEAR.Text = "Clear"
        Me.BTNCLEAR.UseVisualStyleBackColor = True
        '
        'Pic_ALL
        '
        Me.Pic_ALL.Image = CType(resources.GetObject("Pic_ALL.Image"), System.Drawing.Image)
        Me.Pic_ALL.Location = New System.Drawing.Point(382, 41)
        Me.Pic_ALL.Name = "Pic_ALL"
        Me.Pic_ALL.Size = New System.Drawing.Size(600, 316)
        Me.Pic_ALL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_ALL.TabIndex = 1
        Me.Pic_ALL.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(959, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(23, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnLoad
        '
        Me.btnLoad.BackColor = System.Drawing.Color.Transparent
        Me.btnLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoad.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnLoad.Location = New System.Drawing.Point(12, 320)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(308, 37)
        Me.btnLoad.TabIndex = 5
        Me.btnLoad.Text = "...UPLOAD..."
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'Label_Title
        '
        Me.Label_Title.AutoSize = True
        Me.Label_Title.BackColor = System.Drawing.Color.Transparent
        Me.Label_Title.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Title.Location = New System.Drawing.Point(78, 12)
        Me.Label_Title.Name = "Label_Title"
        Me.Label_Title.Size = New System.Drawing.Size(147, 15)
        Me.Label_Title.TabIndex = 6
        Me.Label_Title.Text = "FACEBOOK CARD ID"
        '
        'Label_ID
        '
        Me.Label_ID.AutoSize = True
        Me.Label_ID.BackColor = System.Drawing.Color.SteelBlue
        Me.Label_ID.ForeColor = System.Drawing.Color.White
        Me.Label_ID.Location = New System.Drawing.Point(704, 107)
        Me.Label_ID.Name = "Label_ID"
        Me.Label_ID.Size = New System.Drawing.Size(105, 15)
        Me.Label_ID.TabIndex = 7
        Me.Label_ID.Text = "12345675676435"
        '
        'Label_NAME
        '
        Me.Label_NAME.AutoSize = True
        Me.Label_NAME.BackColor = System.Drawing.Color.White
        Me.Label_NAME.ForeColor = System.Drawing.Color.Black
        Me.Label_NAME.Location = New System.Drawing.Point(624, 175)
        Me.Label_NAME.Name = "Label_NAME"
        Me.Label_NAME.Size = New System.Drawing.Size(76, 15)
        Me.Label_NAME.TabIndex = 8
        Me.Label_NAME.Text = "MY NAME"
        '
        'Label_USERNAME
        '
        Me.Label_USERNAME.AutoSize = True
        Me.Label_USERNAME.BackColor = System.Drawing.Color.White
        Me.Label_USERNAME.ForeColor = System.Drawing.Color.Black
        Me.Label_USERNAME.Location = New System.Drawing.Point(624, 222)
        Me.Label_USERNAME.Name = "Label_USERNAME"
        Me.Label_USERNAME.Size = New System.Drawing.Size(87, 15)
        Me.Label_USERNAME.TabIndex = 9
        Me.Label_USERNAME.Text = "USERNAME"
        '
        'Label_GENDER
        '
        Me.Label_GENDER.AutoSize = True
        Me.Label_GENDER.BackColor = System.Drawing.Color.White
        Me.Label_GENDER.ForeColor = System.Drawing.Color.Black
        Me.Label_GENDER.Location = New System.Drawing.Point(624, 275)
        Me.Label_GENDER.Name = "Label_GENDER"
        Me.Label_GENDER.Size = New System.Drawing.Size(67, 15)
        Me.Label_GENDER.TabIndex = 10
        Me.Label_GENDER.Text = "GENDER"
        '
        'Label_LOCALE
        '
        Me.Label_LOCALE.AutoSize = True
        Me.Label_LOCALE.BackColor = System.Drawing.Color.White
        Me.Label_LOCALE.ForeColor = System.Drawing.Color.Black
        Me.Label_LOCALE.Location = New System.Drawing.Point(720, 275)
        Me.Label_LOCALE.Name = "Label_LOCALE"
        Me.Label_LOCALE.Size = New System.Drawing.Size(64, 15)
        Me.Label_LOCALE.TabIndex = 11
        Me.Label_LOCALE.Text = "LOCALE"
        '
        'PicVisage
        '
        Me.PicVisage.BackColor = System.Drawing.Color.White
        Me.PicVisage.Location = New System.Drawing.Point(416, 148)
        Me.PicVisage.Name = "PicVisage"
        Me.PicVisage.Size = New System.Drawing.Size(174, 156)
        Me.PicVisage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicVisage.TabIndex = 12
        Me.PicVisage.TabStop = False
        '
        'PicQRcode
        '
        Me.PicQRcode.BackColor = System.Drawing.Color.White
        Me.PicQRcode.Location = New System.Drawing.Point(821, 222)
        Me.PicQRcode.Name = "PicQRcode"
        Me.PicQRcode.Size = New System.Drawing.Size(132, 111)
        Me.PicQRcode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQRcode.TabIndex = 13
        Me.PicQRcode.TabStop = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(993, 369)
        Me.Controls.Add(Me.PicQRcode)
        Me.Controls.Add(Me.PicVisage)
        Me.Controls.Add(Me.Label_LOCALE)
        Me.Controls.Add(Me.Label_GENDER)
        Me.Controls.Add(Me.Label_USERNAME)
        Me.Controls.Add(Me.Label_NAME)
        Me.Controls.Add(Me.Label_ID)
        Me.Controls.Add(Me.Label_Title)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Pic_ALL)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Form3"
        Me.Text = "Form3"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Pic_ALL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicVisage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicQRcode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_ALL As System.Windows.Forms.PictureBox
    Friend WithEvents TxtLocale As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gender As System.Windows.Forms.TextBox
    Friend WithEvents Txt_userName As System.Windows.Forms.TextBox
    Friend WithEvents TxtName As System.Windows.Forms.TextBox
    Friend WithEvents Txt_id As System.Windows.Forms.TextBox
    Friend WithEvents BTNSAVE As System.Windows.Forms.Button
    Friend WithEvents BTNCLEAR As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents Label_Title As System.Windows.Forms.Label
    Friend WithEvents Label_ID As System.Windows.Forms.Label
    Friend WithEvents Label_NAME As System.Windows.Forms.Label
    Friend WithEvents Label_USERNAME As System.Windows.Forms.Label
    Friend WithEvents Label_GENDER As System.Windows.Forms.Label
    Friend WithEvents Label_LOCALE As System.Windows.Forms.Label
    Friend WithEvents PicVisage As System.Windows.Forms.PictureBox
    Friend WithEvents PicQRcode As System.Windows.Forms.PictureBox
End Class
