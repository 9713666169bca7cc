Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtu1 As System.Windows.Forms.TextBox
    Friend WithEvents txtr As System.Windows.Forms.TextBox
    Friend WithEvents txtresult As System.Windows.Forms.TextBox
    Friend WithEvents err As System.Windows.Forms.ErrorProvider
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt2n As System.Windows.Forms.TextBox
    Friend WithEvents txt2r As System.Windows.Forms.TextBox
    Friend WithEvents txt2u1 As System.Windows.Forms.TextBox
    Friend WithEvents result As System.Windows.Forms.TextBox
    Friend WithEvents txt3n As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt3r As System.Windows.Forms.TextBox
    Friend WithEvents txt3u1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents result3 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtb As System.Windows.Forms.TextBox
    Friend WithEvents txta As System.Windows.Forms.TextBox
    Friend WithEvents result4 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtr = New System.Windows.Forms.TextBox
        Me.txtu1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtresult = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txt2n = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt2r = New System.Windows.Forms.TextBox
        Me.txt2u1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.result = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.txt3n = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt3r = New System.Windows.Forms.TextBox
        Me.txt3u1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.result3 = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.pic = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.txtb = New System.Windows.Forms.TextBox
        Me.txta = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.result4 = New System.Windows.Forms.TextBox
        Me.err = New System.Windows.Forms.ErrorProvider
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5})
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(480, 272)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtr, Me.txtu1, Me.Button1, Me.Label2, Me.Label1, Me.txtresult})
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(472, 243)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Find a series"
        Me.TabPage1.ToolTipText = "Find a series"
        '
        'txtr
        '
        Me.txtr.AutoSize = False
        Me.txtr.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtr.Location = New System.Drawing.Point(168, 64)
        Me.txtr.Name = "txtr"
        Me.txtr.Size = New System.Drawing.Size(100, 24)
        Me.txtr.TabIndex = 7
        Me.txtr.Text = ""
        Me.txtr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtu1
        '
        Me.txtu1.AutoSize = False
        Me.txtu1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtu1.Location = New System.Drawing.Point(168, 24)
        Me.txtu1.Name = "txtu1"
        Me.txtu1.Size = New System.Drawing.Size(100, 24)
        Me.txtu1.TabIndex = 6
        Me.txtu1.Text = ""
        Me.txtu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(8, 208)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(440, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Find it"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(192, Byte), CType(0, Byte))
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Location = New System.Drawing.Point(24, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "R="
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(192, Byte), CType(0, Byte))
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "U1="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtresult
        '
        Me.txtresult.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtresult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtresult.Location = New System.Drawing.Point(8, 160)
        Me.txtresult.Name = "txtresult"
        Me.txtresult.Size = New System.Drawing.Size(440, 23)
        Me.txtresult.TabIndex = 2
        Me.txtresult.Text = ""
        Me.txtresult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.txt2n, Me.Label5, Me.txt2r, Me.txt2u1, Me.Button2, Me.Label3, Me.Label4, Me.result})
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(472, 243)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Find an U.n"
        Me.TabPage2.ToolTipText = "Find Un from a series"
        '
        'txt2n
        '
        Me.txt2n.AutoSize = False
        Me.txt2n.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txt2n.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt2n.Location = New System.Drawing.Point(168, 96)
        Me.txt2n.Name = "txt2n"
        Me.txt2n.Size = New System.Drawing.Size(100, 24)
        Me.txt2n.TabIndex = 15
        Me.txt2n.Text = ""
        Me.txt2n.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(192, Byte), CType(0, Byte))
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Location = New System.Drawing.Point(24, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 24)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "N="
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt2r
        '
        Me.txt2r.AutoSize = False
        Me.txt2r.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txt2r.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt2r.Location = New System.Drawing.Point(168, 58)
        Me.txt2r.Name = "txt2r"
        Me.txt2r.Size = New System.Drawing.Size(100, 24)
        Me.txt2r.TabIndex = 13
        Me.txt2r.Text = ""
        Me.txt2r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2u1
        '
        Me.txt2u1.AutoSize = False
        Me.txt2u1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txt2u1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt2u1.Location = New System.Drawing.Point(168, 18)
        Me.txt2u1.Name = "txt2u1"
        Me.txt2u1.Size = New System.Drawing.Size(100, 24)
        Me.txt2u1.TabIndex = 12
        Me.txt2u1.Text = ""
        Me.txt2u1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(8, 202)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(440, 23)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Find it"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(192, Byte), CType(0, Byte))
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Location = New System.Drawing.Point(24, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 24)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "R="
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(192, Byte), CType(0, Byte))
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Location = New System.Drawing.Point(24, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "U1="
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'result
        '
        Me.result.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.result.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.result.Location = New System.Drawing.Point(8, 154)
        Me.result.Name = "result"
        Me.result.Size = New System.Drawing.Size(440, 23)
        Me.result.TabIndex = 8
        Me.result.Text = ""
        Me.result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage3
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.txt3n, Me.Label6, Me.txt3r, Me.txt3u1, Me.Button3, Me.Label7, Me.Label8, Me.result3})
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(472, 243)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Sum of a geo. ser."
        Me.TabPage3.ToolTipText = "Sum of a geometric series"
        '
        'txt3n
        '
        Me.txt3n.AutoSize = False
        Me.txt3n.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txt3n.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt3n.Location = New System.Drawing.Point(168, 96)
        Me.txt3n.Name = "txt3n"
        Me.txt3n.Size = New System.Drawing.Size(100, 24)
        Me.txt3n.TabIndex = 23
        Me.txt3n.Text = ""
        Me.txt3n.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(192, Byte), CType(0, Byte))
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Location = New System.Drawing.Point(24, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 24)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "N="
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt3r
        '
        Me.txt3r.AutoSize = False
        Me.txt3r.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txt3r.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt3r.Location = New System.Drawing.Point(168, 58)
        Me.txt3r.Name = "txt3r"
        Me.txt3r.Size = New System.Drawing.Size(100, 24)
        Me.txt3r.TabIndex = 21
        Me.txt3r.Text = ""
        Me.txt3r.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3u1
        '
        Me.txt3u1.AutoSize = False
        Me.txt3u1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txt3u1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt3u1.Location = New System.Drawing.Point(168, 18)
        Me.txt3u1.Name = "txt3u1"
        Me.txt3u1.Size = New System.Drawing.Size(100, 24)
        Me.txt3u1.TabIndex = 20
        Me.txt3u1.Text = ""
        Me.txt3u1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(8, 202)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(440, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Find it"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(192, Byte), CType(0, Byte))
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Location = New System.Drawing.Point(24, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 24)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "R="
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(192, Byte), CType(0, Byte))
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Location = New System.Drawing.Point(24, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 24)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "U1="
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'result3
        '
        Me.result3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.result3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.result3.Location = New System.Drawing.Point(8, 154)
        Me.result3.Name = "result3"
        Me.result3.Size = New System.Drawing.Size(440, 23)
        Me.result3.TabIndex = 16
        Me.result3.Text = ""
        Me.result3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.DarkRed
        Me.TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.pic, Me.Label13, Me.Label12, Me.Label11})
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(472, 243)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Help!"
        '
        'pic
        '
        Me.pic.BackColor = System.Drawing.Color.Transparent
        Me.pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic.Cursor = System.Windows.Forms.Cursors.Help
        Me.err.SetIconAlignment(Me.pic, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.pic.Image = CType(resources.GetObject("pic.Image"), System.Drawing.Image)
        Me.pic.Location = New System.Drawing.Point(368, 8)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(100, 100)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic.TabIndex = 3
        Me.pic.TabStop = False
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(16, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(384, 56)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "CopyRights To QUAVOTIA/VALTETIX -2005"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Yellow
        Me.Label12.Location = New System.Drawing.Point(16, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(384, 56)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Please Notice that this program is free for all, DO NOT SELL IT                  ~ " & _
        "QUAVOTIA/VALTETIX"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(16, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(384, 56)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Hi there ... If u find any difficulty,Please Contact me (helpdesk@mail.example" & _
        " ; or even @ montada.com)."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtb, Me.txta, Me.Button4, Me.Label9, Me.Label10, Me.result4})
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(472, 243)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "The middle of a serie"
        '
        'txtb
        '
        Me.txtb.AutoSize = False
        Me.txtb.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtb.Location = New System.Drawing.Point(168, 58)
        Me.txtb.Name = "txtb"
        Me.txtb.Size = New System.Drawing.Size(100, 24)
        Me.txtb.TabIndex = 13
        Me.txtb.Text = ""
        Me.txtb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txta
        '
        Me.txta.AutoSize = False
        Me.txta.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txta.Location = New System.Drawing.Point(168, 18)
        Me.txta.Name = "txta"
        Me.txta.Size = New System.Drawing.Size(100, 24)
        Me.txta.TabIndex = 12
        Me.txta.Text = ""
        Me.txta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(8, 202)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(440, 23)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "Find it"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(192, Byte), CType(0, Byte))
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Location = New System.Drawing.Point(24, 58)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 24)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "B="
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(192, Byte), CType(0, Byte))
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Location = New System.Drawing.Point(24, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 24)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "A="
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'result4
        '
        Me.result4.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.result4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.result4.Location = New System.Drawing.Point(8, 154)
        Me.result4.Name = "result4"
        Me.result4.Size = New System.Drawing.Size(440, 23)
        Me.result4.TabIndex = 8
        Me.result4.Text = ""
        Me.result4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'err
        '
        Me.err.ContainerControl = Me
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 16)
        Me.ClientSize = New System.Drawing.Size(480, 267)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GeometricSeries   ~By QUAVOTIA"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
