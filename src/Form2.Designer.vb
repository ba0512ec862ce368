<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.btn_cancel = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.Label_title = New System.Windows.Forms.Label()
        Me.txt_Id = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DTP_JOINED = New System.Windows.Forms.DateTimePicker()
        Me.txt_Location = New System.Windows.Forms.TextBox()
        Me.txt_Gender = New System.Windows.Forms.TextBox()
        Me.txt_NickName = New System.Windows.Forms.TextBox()
        Me.txt_Name = New System.Windows.Forms.TextBox()
        Me.Label_id = New System.Windows.Forms.Label()
        Me.Label_name = New System.Windows.Forms.Label()
        Me.Label_nickname = New System.Windows.Forms.Label()
        Me.Label_Gender = New System.Windows.Forms.Label()
        Me.Label_Location = New System.Windows.Forms.Label()
        Me.Label_joined = New System.Windows.Forms.Label()
        Me.BtnLoad = New System.Windows.Forms.Button()
        Me.Pic_QRCode = New System.Windows.Forms.PictureBox()
        Me.Pic_visage = New System.Windows.Forms.PictureBox()
        Me.Pic_full = New System.Windows.Forms.PictureBox()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Pic_QRCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_visage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_full, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_cancel
        '
        Me.btn_cancel.Location = New System.Drawing.Point(6, 239)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(75, 23)
        Me.btn_cancel.TabIndex = 1
        Me.btn_cancel.Text = "&Clear ALL"
        Me.btn_cancel.UseVisualStyleBackColor = True
        '
        'btn_save
        '
        Me.btn_save.Location = New System.Drawing.Point(209, 239)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(75, 23)
        Me.btn_save.TabIndex = 2
        Me.btn_save.Text = "&Save"
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'Label_title
        '
        Me.Label_title.AutoSize = True
        Me.Label_title.Location = New System.Drawing.Point(98, 17)
        Me.Label_title.Name = "Label_title"
        Me.Label_title.Size = New System.Drawing.Size(113, 16)
        Me.Label_title.TabIndex = 3
        Me.Label_title.Text = "GOOGLE PLUS"
        '
        'txt_Id
        '
        Me.txt_Id.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Id.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txt_Id.Location = New System.Drawing.Point(8, 37)
        Me.txt_Id.Multiline = True
        Me.txt_Id.Name = "txt_Id"
        Me.txt_Id.Size = New System.Drawing.Size(278, 25)
        Me.txt_Id.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DTP_JOINED)
        Me.GroupBox1.Controls.Add(Me.txt_Location)
        Me.GroupBox1.Controls.Add(Me.txt_Gender)
        Me.GroupBox1.Controls.Add(Me.txt_NickName)
        Me.GroupBox1.Controls.Add(Me.txt_Name)
        Me.GroupBox1.Controls.Add(Me.btn_cancel)
        Me.GroupBox1.Controls.Add(Me.btn_save)
        Me.GroupBox1.Controls.Add(Me.txt_Id)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(315, 268)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "EDITION"
        '
        'DTP_JOINED
        '
        Me.DTP_JOINED.Location = New System.Drawing.Point(6, 206)
        Me.DTP_JOINED.Name = "DTP_JOINED"
        Me.DTP_JOINED.Size = New System.Drawing.Size(276, 20)
        Me.DTP_JOINED.TabIndex = 10
        '
        'txt_Location
        '
        Me.txt_Location.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Location.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txt_Location.Location = New System.Drawing.Point(6, 175)
        Me.txt_Location.Multiline = True
        Me.txt_Location.Name = "txt_Location"
        Me.txt_Location.Size = New System.Drawing.Size(278, 25)
        Me.txt_Location.TabIndex = 8
        '
        'txt_Gender
        '
        Me.txt_Gender.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Gender.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txt_Gender.Location = New System.Drawing.Point(7, 140)
        Me.txt_Gender.Multiline = True
        Me.txt_Gender.Name = "txt_Gender"
        Me.txt_Gender.Size = New System.Drawing.Size(278, 25)
        Me.txt_Gender.TabIndex = 7
        '
        'txt_NickName
        '
        Me.txt_NickName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_NickName.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txt_NickName.Location = New System.Drawing.Point(7, 104)
        Me.txt_NickName.Multiline = True
        Me.txt_NickName.Name = "txt_NickName"
        Me.txt_NickName.Size = New System.Drawing.Size(278, 25)
        Me.txt_NickName.TabIndex = 6
        '
        'txt_Name
        '
        Me.txt_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Name.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txt_Name.Location = New System.Drawing.Point(8, 70)
        Me.txt_Name.Multiline = True
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.Size = New System.Drawing.Size(278, 25)
        Me.txt_Name.TabIndex = 5
        '
        'Label_id
        '
        Me.Label_id.AutoSize = True
        Me.Label_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_id.ForeColor = System.Drawing.Color.White
        Me.Label_id.Location = New System.Drawing.Point(782, 101)
        Me.Label_id.Name = "Label_id"
        Me.Label_id.Size = New System.Drawing.Size(40, 16)
        Me.Label_id.TabIndex = 9
        Me.Label_id.Text = "1222"
        '
        'Label_name
        '
        Me.Label_name.AutoSize = True
        Me.Label_name.BackColor = System.Drawing.Color.White
        Me.Label_name.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_name.ForeColor = System.Drawing.Color.Black
        Me.Label_name.Location = New System.Drawing.Point(558, 165)
        Me.Label_name.Name = "Label_name"
        Me.Label_name.Size = New System.Drawing.Size(39, 15)
        Me.Label_name.TabIndex = 10
        Me.Label_name.Text = "name"
        '
        'Label_nickname
        '
        Me.Label_nickname.AutoSize = True
        Me.Label_nickname.BackColor = System.Drawing.Color.White
        Me.Label_nickname.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_nickname.ForeColor = System.Drawing.Color.Black
        Me.Label_nickname.Location = New System.Drawing.Point(558, 212)
        Me.Label_nickname.Name = "Label_nickname"
        Me.Label_nickname.Size = New System.Drawing.Size(66, 15)
        Me.Label_nickname.TabIndex = 11
        Me.Label_nickname.Text = "nikename"
        '
        'Label_Gender
        '
        Me.Label_Gender.AutoSize = True
        Me.Label_Gender.BackColor = System.Drawing.Color.White
        Me.Label_Gender.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gender.ForeColor = System.Drawing.Color.Black
        Me.Label_Gender.Location = New System.Drawing.Point(558, 260)
        Me.Label_Gender.Name = "Label_Gender"
        Me.Label_Gender.Size = New System.Drawing.Size(47, 15)
        Me.Label_Gender.TabIndex = 12
        Me.Label_Gender.Text = "gender"
        '
        'Label_Location
        '
        Me.Label_Location.AutoSize = True
        Me.Label_Location.BackColor = System.Drawing.Color.White
        Me.Label_Location.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Location.ForeColor = System.Drawing.Color.Black
        Me.Label_Location.Location = New System.Drawing.Point(648, 259)
        Me.Label_Location.Name = "Label_Location"
        Me.Label_Location.Size = New System.Drawing.Size(57, 15)
        Me.Label_Location.TabIndex = 13
        Me.Label_Location.Text = "location"
        '
        'Label_joined
        '
        Me.Label_joined.AutoSize = True
        Me.Label_joined.BackColor = System.Drawing.Color.White
        Me.Label_joined.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_joined.ForeColor = System.Drawing.Color.Black
        Me.Label_joined.Location = New System.Drawing.Point(558, 309)
        Me.Label_joined.Name = "Label_joined"
        Me.Label_joined.Size = New System.Drawing.Size(45, 15)
        Me.Label_joined.TabIndex = 14
        Me.Label_joined.Text = "joined"
        '
        'BtnLoad
        '
        Me.BtnLoad.BackColor = System.Drawing.Color.Transparent
        Me.BtnLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLoad.Location = New System.Drawing.Point(22, 318)
        Me.BtnLoad.Name = "BtnLoad"
        Me.BtnLoad.Size = New System.Drawing.Size(276, 23)
        Me.BtnLoad.TabIndex = 5
        Me.BtnLoad.Text = "..... UPLOAD ....."
        Me.BtnLoad.UseVisualStyleBackColor = False
        '
        'Pic_QRCode
        '
        Me.Pic_QRCode.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Pic_QRCode.Location = New System.Drawing.Point(867, 253)
        Me.Pic_QRCode.Name = "Pic_QRCode"
        Me.Pic_QRCode.Size = New System.Drawing.Size(99, 88)
        Me.Pic_QRCode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_QRCode.TabIndex = 8
        Me.Pic_QRCode.TabStop = False
        '
        'Pic_visage
        '
        Me.Pic_visage.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Pic_visage.Location = New System.Drawing.Point(396, 147)
        Me.Pic_visage.Name = "Pic_visage"
        Me.Pic_visage.Size = New System.Drawing.Size(137, 127)
        Me.Pic_visage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_visage.TabIndex = 7
        Me.Pic_visage.TabStop = False
        '
        'Pic_full
        '
        Me.Pic_full.Image = My.Resources.Resources.google_
        Me.Pic_full.Location = New System.Drawing.Point(382, 41)
        Me.Pic_full.Name = "Pic_full"
        Me.Pic_full.Size = New System.Drawing.Size(600, 316)
        Me.Pic_full.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_full.TabIndex = 5
        Me.Pic_full.TabStop = False
        '
        'btn_close
        '
        Me.btn_close.BackColor = System.Drawing.Color.Transparent
        Me.btn_close.BackgroundImage = CType(resources.GetObject("btn_close.BackgroundImage"), System.Drawing.Image)
        Me.btn_close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_close.Location = New System.Drawing.Point(962, 12)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(20, 21)
        Me.btn_close.TabIndex = 0
        Me.btn_close.UseVisualStyleBackColor = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(993, 369)
        Me.Controls.Add(Me.BtnLoad)
        Me.Controls.Add(Me.Label_joined)
        Me.Controls.Add(Me.Label_Location)
        Me.Controls.Add(Me.Label_Gender)
        Me.Controls.Add(Me.Label_nickname)
        Me.Controls.Add(Me.Label_name)
        Me.Controls.Add(Me.Label_id)
        Me.Controls.Add(Me.Pic_QRCode)
        Me.Controls.Add(Me.Pic_visage)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Pic_full)
        Me.Controls.Add(Me.Label_title)
        Me.Controls.Add(Me.btn_close)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.DodgerBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form2"
        Me.Text = "GOOGLE PLUS"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Pic_QRCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_visage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_full, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_close As System.Windows.Forms.Button
    Friend WithEvents btn_cancel As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents Label_title As System.Windows.Forms.Label
    Friend WithEvents txt_Id As System.Windows.Forms.TextBox
    Friend WithEvents Pic_full As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_visage As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_QRCode As System.Windows.Forms.PictureBox
    Friend WithEvents Label_id As System.Windows.Forms.Label
    Friend WithEvents Label_name As System.Windows.Forms.Label
    Friend WithEvents Label_nickname As System.Windows.Forms.Label
    Friend WithEvents Label_Gender As System.Windows.Forms.Label
    Friend WithEvents Label_Location As System.Windows.Forms.Label
    Friend WithEvents Label_joined As System.Windows.Forms.Label
    Friend WithEvents txt_Location As System.Windows.Forms.TextBox
    Friend WithEvents txt_Gender As System.Windows.Forms.TextBox
    Friend WithEvents txt_NickName As System.Windows.Forms.TextBox
    Friend WithEvents txt_Name As System.Windows.Forms.TextBox
    Friend WithEvents BtnLoad As System.Windows.Forms.Button
    Friend WithEvents DTP_JOINED As System.Windows.Forms.DateTimePicker

End Class
