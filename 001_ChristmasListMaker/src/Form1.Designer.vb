<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnPreview = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Savedlg = New System.Windows.Forms.SaveFileDialog()
        Me.Opendlg = New System.Windows.Forms.OpenFileDialog()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Page1 = New System.Windows.Forms.TabPage()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.btnBrowse10 = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblNotes10 = New System.Windows.Forms.Label()
        Me.P10txtItem1 = New System.Windows.Forms.TextBox()
        Me.P10txtNotes1 = New System.Windows.Forms.TextBox()
        Me.P10txtPicture1 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cboColours = New System.Windows.Forms.ComboBox()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.btnBrowse8 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.lblNotes9 = New System.Windows.Forms.Label()
        Me.P9txtItem1 = New System.Windows.Forms.TextBox()
        Me.P9txtNotes1 = New System.Windows.Forms.TextBox()
        Me.P9txtPicture1 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btnBrowse6 = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblNotes8 = New System.Windows.Forms.Label()
        Me.P8txtItem1 = New System.Windows.Forms.TextBox()
        Me.P8txtNotes1 = New System.Windows.Forms.TextBox()
        Me.P8txtPicture1 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btnBrowse4 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblNotes7 = New System.Windows.Forms.Label()
        Me.P7txtItem1 = New System.Windows.Forms.TextBox()
        Me.P7txtNotes1 = New System.Windows.Forms.TextBox()
        Me.P7txtPicture1 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnBrowse2 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblNotes6 = New System.Windows.Forms.Label()
        Me.P6txtItem1 = New System.Windows.Forms.TextBox()
        Me.P6txtNotes1 = New System.Windows.Forms.TextBox()
        Me.P6txtPicture1 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnBrowse9 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblNotes5 = New System.Windows.Forms.Label()
        Me.P5txtItem1 = New System.Windows.Forms.TextBox()
        Me.P5txtNotes1 = New System.Windows.Forms.TextBox()
        Me.P5txtPicture1 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnBrowse7 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblNotes4 = New System.Windows.Forms.Label()
        Me.P4txtItem1 = New System.Windows.Forms.TextBox()
        Me.P4txtNotes1 = New System.Windows.Forms.TextBox()
        Me.P4txtPicture1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnBrowse5 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblNotes3 = New System.Windows.Forms.Label()
        Me.P3txtItem1 = New System.Windows.Forms.TextBox()
        Me.P3txtNotes1 = New System.Windows.Forms.TextBox()
        Me.P3txtPicture1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnBrowse3 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblNotes2 = New System.Windows.Forms.Label()
        Me.P2txtItem1 = New System.Windows.Forms.TextBox()
        Me.P2txtNotes1 = New System.Windows.Forms.TextBox()
        Me.P2txtPicture1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnBrowse1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblNotes1 = New System.Windows.Forms.Label()
        Me.P1txtItem1 = New System.Windows.Forms.TextBox()
        Me.P1txtNotes1 = New System.Windows.Forms.TextBox()
        Me.P1txtPicture1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Picdlg = New System.Windows.Forms.OpenFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnNew = New System.Windows.Forms.PictureBox()
        Me.btnPrint = New System.Windows.Forms.PictureBox()
        Me.btnEmail = New System.Windows.Forms.PictureBox()
        Me.btnSave = New System.Windows.Forms.PictureBox()
        Me.btnOpen = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Page1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPreview
        '
        Me.btnPreview.Location = New System.Drawing.Point(446, 49)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(53, 23)
        Me.btnPreview.TabIndex = 11
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 16000
        '
        'Timer2
        '
        Me.Timer2.Interval = 16000
        '
        'Savedlg
        '
        Me.Savedlg.DefaultExt = "clst"
        Me.Savedlg.FileName = "                         "
        Me.Savedlg.Filter = "Christmas List Files|*.clst"
        Me.Savedlg.RestoreDirectory = True
        '
        'Opendlg
        '
        Me.Opendlg.DefaultExt = "clst"
        Me.Opendlg.Filter = "Christmas List Files|*.clst"
        Me.Opendlg.RestoreDirectory = True
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(446, 21)
        Me.txtName.MaxLength = 26
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(136, 20)
        Me.txtName.TabIndex = 14
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(458, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(101, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "What is your name?"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.LawnGreen
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnNew, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPrint, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEmail, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSave, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnOpen, 2, 0)
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.Red
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(616, 62)
        Me.TableLayoutPanel1.TabIndex = 21
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Page1)
        Me.TabControl1.Location = New System.Drawing.Point(0, 156)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(611, 552)
        Me.TabControl1.TabIndex = 22
        '
        'Page1
        '
        Me.Page1.BackColor = System.Drawing.Color.LimeGreen
        Me.Page1.Controls.Add(Me.Label46)
        Me.Page1.Controls.Add(Me.GroupBox10)
        Me.Page1.Controls.Add(Me.cboColours)
        Me.Page1.Controls.Add(Me.btnAbout)
        Me.Page1.Controls.Add(Me.GroupBox9)
        Me.Page1.Controls.Add(Me.btnPreview)
        Me.Page1.Controls.Add(Me.GroupBox8)
        Me.Page1.Controls.Add(Me.GroupBox7)
        Me.Page1.Controls.Add(Me.GroupBox6)
        Me.Page1.Controls.Add(Me.GroupBox5)
        Me.Page1.Controls.Add(Me.GroupBox4)
        Me.Page1.Controls.Add(Me.GroupBox3)
        Me.Page1.Controls.Add(Me.GroupBox2)
        Me.Page1.Controls.Add(Me.Label13)
        Me.Page1.Controls.Add(Me.btnReset)
        Me.Page1.Controls.Add(Me.txtName)
        Me.Page1.Controls.Add(Me.GroupBox1)
        Me.Page1.Location = New System.Drawing.Point(4, 22)
        Me.Page1.Name = "Page1"
        Me.Page1.Padding = New System.Windows.Forms.Padding(3)
        Me.Page1.Size = New System.Drawing.Size(603, 526)
        Me.Page1.TabIndex = 0
        Me.Page1.Text = "Christmas List"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(456, 93)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(97, 13)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = "Background colour"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.btnBrowse10)
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Controls.Add(Me.lblNotes10)
        Me.GroupBox10.Controls.Add(Me.P10txtItem1)
        Me.GroupBox10.Controls.Add(Me.P10txtNotes1)
        Me.GroupBox10.Controls.Add(Me.P10txtPicture1)
        Me.GroupBox10.Controls.Add(Me.Label43)
        Me.GroupBox10.Location = New System.Drawing.Point(226, 423)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(214, 100)
        Me.GroupBox10.TabIndex = 49
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Item10"
        '
        'btnBrowse10
        '
        Me.btnBrowse10.Location = New System.Drawing.Point(52, 41)
        Me.btnBrowse10.Name = "btnBrowse10"
        Me.btnBrowse10.Size = New System.Drawing.Size(60, 23)
        Me.btnBrowse10.TabIndex = 53
        Me.btnBrowse10.Text = "Browse"
        Me.btnBrowse10.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 25)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(27, 13)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Item"
        '
        'lblNotes10
        '
        Me.lblNotes10.AutoSize = True
        Me.lblNotes10.Location = New System.Drawing.Point(6, 77)
        Me.lblNotes10.Name = "lblNotes10"
        Me.lblNotes10.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes10.TabIndex = 5
        Me.lblNotes10.Text = "Notes"
        '
        'P10txtItem1
        '
        Me.P10txtItem1.Location = New System.Drawing.Point(51, 18)
        Me.P10txtItem1.MaxLength = 30
        Me.P10txtItem1.Name = "P10txtItem1"
        Me.P10txtItem1.Size = New System.Drawing.Size(155, 20)
        Me.P10txtItem1.TabIndex = 27
        '
        'P10txtNotes1
        '
        Me.P10txtNotes1.Location = New System.Drawing.Point(51, 70)
        Me.P10txtNotes1.MaxLength = 44
        Me.P10txtNotes1.Name = "P10txtNotes1"
        Me.P10txtNotes1.Size = New System.Drawing.Size(155, 20)
        Me.P10txtNotes1.TabIndex = 29
        '
        'P10txtPicture1
        '
        Me.P10txtPicture1.Location = New System.Drawing.Point(117, 44)
        Me.P10txtPicture1.Name = "P10txtPicture1"
        Me.P10txtPicture1.Size = New System.Drawing.Size(89, 20)
        Me.P10txtPicture1.TabIndex = 28
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 51)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(40, 13)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "Picture"
        '
        'cboColours
        '
        Me.cboColours.FormattingEnabled = True
        Me.cboColours.Items.AddRange(New Object() {"Green", "Turquoise", "White", "Red", "Orange", "Yellow", "Pink", "Blue", "Purple"})
        Me.cboColours.Location = New System.Drawing.Point(455, 109)
        Me.cboColours.Name = "cboColours"
        Me.cboColours.Size = New System.Drawing.Size(121, 21)
        Me.cboColours.TabIndex = 0
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(478, 196)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(75, 23)
        Me.btnAbout.TabIndex = 52
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.btnBrowse8)
        Me.GroupBox9.Controls.Add(Me.Label38)
        Me.GroupBox9.Controls.Add(Me.lblNotes9)
        Me.GroupBox9.Controls.Add(Me.P9txtItem1)
        Me.GroupBox9.Controls.Add(Me.P9txtNotes1)
        Me.GroupBox9.Controls.Add(Me.P9txtPicture1)
        Me.GroupBox9.Controls.Add(Me.Label40)
        Me.GroupBox9.Location = New System.Drawing.Point(226, 321)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(214, 100)
        Me.GroupBox9.TabIndex = 48
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Item8"
        '
        'btnBrowse8
        '
        Me.btnBrowse8.Location = New System.Drawing.Point(52, 41)
        Me.btnBrowse8.Name = "btnBrowse8"
        Me.btnBrowse8.Size = New System.Drawing.Size(60, 23)
        Me.btnBrowse8.TabIndex = 53
        Me.btnBrowse8.Text = "Browse"
        Me.btnBrowse8.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 25)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(27, 13)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "Item"
        '
        'lblNotes9
        '
        Me.lblNotes9.AutoSize = True
        Me.lblNotes9.Location = New System.Drawing.Point(6, 77)
        Me.lblNotes9.Name = "lblNotes9"
        Me.lblNotes9.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes9.TabIndex = 5
        Me.lblNotes9.Text = "Notes"
        '
        'P9txtItem1
        '
        Me.P9txtItem1.Location = New System.Drawing.Point(51, 18)
        Me.P9txtItem1.MaxLength = 30
        Me.P9txtItem1.Name = "P9txtItem1"
        Me.P9txtItem1.Size = New System.Drawing.Size(155, 20)
        Me.P9txtItem1.TabIndex = 24
        '
        'P9txtNotes1
        '
        Me.P9txtNotes1.Location = New System.Drawing.Point(51, 70)
        Me.P9txtNotes1.MaxLength = 44
        Me.P9txtNotes1.Name = "P9txtNotes1"
        Me.P9txtNotes1.Size = New System.Drawing.Size(155, 20)
        Me.P9txtNotes1.TabIndex = 26
        '
        'P9txtPicture1
        '
        Me.P9txtPicture1.Location = New System.Drawing.Point(117, 44)
        Me.P9txtPicture1.Name = "P9txtPicture1"
        Me.P9txtPicture1.Size = New System.Drawing.Size(89, 20)
        Me.P9txtPicture1.TabIndex = 25
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 51)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(40, 13)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "Picture"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.btnBrowse6)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.lblNotes8)
        Me.GroupBox8.Controls.Add(Me.P8txtItem1)
        Me.GroupBox8.Controls.Add(Me.P8txtNotes1)
        Me.GroupBox8.Controls.Add(Me.P8txtPicture1)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Location = New System.Drawing.Point(226, 215)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(214, 100)
        Me.GroupBox8.TabIndex = 47
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Item6"
        '
        'btnBrowse6
        '
        Me.btnBrowse6.Location = New System.Drawing.Point(52, 41)
        Me.btnBrowse6.Name = "btnBrowse6"
        Me.btnBrowse6.Size = New System.Drawing.Size(60, 23)
        Me.btnBrowse6.TabIndex = 53
        Me.btnBrowse6.Text = "Browse"
        Me.btnBrowse6.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 25)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(27, 13)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Item"
        '
        'lblNotes8
        '
        Me.lblNotes8.AutoSize = True
        Me.lblNotes8.Location = New System.Drawing.Point(6, 77)
        Me.lblNotes8.Name = "lblNotes8"
        Me.lblNotes8.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes8.TabIndex = 5
        Me.lblNotes8.Text = "Notes"
        '
        'P8txtItem1
        '
        Me.P8txtItem1.Location = New System.Drawing.Point(51, 18)
        Me.P8txtItem1.MaxLength = 30
        Me.P8txtItem1.Name = "P8txtItem1"
        Me.P8txtItem1.Size = New System.Drawing.Size(155, 20)
        Me.P8txtItem1.TabIndex = 21
        '
        'P8txtNotes1
        '
        Me.P8txtNotes1.Location = New System.Drawing.Point(51, 70)
        Me.P8txtNotes1.MaxLength = 44
        Me.P8txtNotes1.Name = "P8txtNotes1"
        Me.P8txtNotes1.Size = New System.Drawing.Size(155, 20)
        Me.P8txtNotes1.TabIndex = 23
        '
        'P8txtPicture1
        '
        Me.P8txtPicture1.Location = New System.Drawing.Point(117, 44)
        Me.P8txtPicture1.Name = "P8txtPicture1"
        Me.P8txtPicture1.Size = New System.Drawing.Size(89, 20)
        Me.P8txtPicture1.TabIndex = 22
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 51)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 13)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "Picture"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnBrowse4)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.lblNotes7)
        Me.GroupBox7.Controls.Add(Me.P7txtItem1)
        Me.GroupBox7.Controls.Add(Me.P7txtNotes1)
        Me.GroupBox7.Controls.Add(Me.P7txtPicture1)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Location = New System.Drawing.Point(226, 109)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(214, 100)
        Me.GroupBox7.TabIndex = 46
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Item4"
        '
        'btnBrowse4
        '
        Me.btnBrowse4.Location = New System.Drawing.Point(51, 42)
        Me.btnBrowse4.Name = "btnBrowse4"
        Me.btnBrowse4.Size = New System.Drawing.Size(60, 23)
        Me.btnBrowse4.TabIndex = 53
        Me.btnBrowse4.Text = "Browse"
        Me.btnBrowse4.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 25)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(27, 13)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Item"
        '
        'lblNotes7
        '
        Me.lblNotes7.AutoSize = True
        Me.lblNotes7.Location = New System.Drawing.Point(6, 77)
        Me.lblNotes7.Name = "lblNotes7"
        Me.lblNotes7.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes7.TabIndex = 5
        Me.lblNotes7.Text = "Notes"
        '
        'P7txtItem1
        '
        Me.P7txtItem1.Location = New System.Drawing.Point(51, 18)
        Me.P7txtItem1.MaxLength = 30
        Me.P7txtItem1.Name = "P7txtItem1"
        Me.P7txtItem1.Size = New System.Drawing.Size(155, 20)
        Me.P7txtItem1.TabIndex = 18
        '
        'P7txtNotes1
        '
        Me.P7txtNotes1.Location = New System.Drawing.Point(51, 70)
        Me.P7txtNotes1.MaxLength = 44
        Me.P7txtNotes1.Name = "P7txtNotes1"
        Me.P7txtNotes1.Size = New System.Drawing.Size(155, 20)
        Me.P7txtNotes1.TabIndex = 20
        '
        'P7txtPicture1
        '
        Me.P7txtPicture1.Location = New System.Drawing.Point(117, 44)
        Me.P7txtPicture1.Name = "P7txtPicture1"
        Me.P7txtPicture1.Size = New System.Drawing.Size(89, 20)
        Me.P7txtPicture1.TabIndex = 19
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 51)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 13)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Picture"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnBrowse2)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.lblNotes6)
        Me.GroupBox6.Controls.Add(Me.P6txtItem1)
        Me.GroupBox6.Controls.Add(Me.P6txtNotes1)
        Me.GroupBox6.Controls.Add(Me.P6txtPicture1)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Location = New System.Drawing.Point(226, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(214, 100)
        Me.GroupBox6.TabIndex = 45
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Item2"
        '
        'btnBrowse2
        '
        Me.btnBrowse2.Location = New System.Drawing.Point(51, 44)
        Me.btnBrowse2.Name = "btnBrowse2"
        Me.btnBrowse2.Size = New System.Drawing.Size(60, 23)
        Me.btnBrowse2.TabIndex = 53
        Me.btnBrowse2.Text = "Browse"
        Me.btnBrowse2.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 25)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(27, 13)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Item"
        '
        'lblNotes6
        '
        Me.lblNotes6.AutoSize = True
        Me.lblNotes6.Location = New System.Drawing.Point(6, 77)
        Me.lblNotes6.Name = "lblNotes6"
        Me.lblNotes6.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes6.TabIndex = 5
        Me.lblNotes6.Text = "Notes"
        '
        'P6txtItem1
        '
        Me.P6txtItem1.Location = New System.Drawing.Point(51, 18)
        Me.P6txtItem1.MaxLength = 30
        Me.P6txtItem1.Name = "P6txtItem1"
        Me.P6txtItem1.Size = New System.Drawing.Size(155, 20)
        Me.P6txtItem1.TabIndex = 15
        '
        'P6txtNotes1
        '
        Me.P6txtNotes1.Location = New System.Drawing.Point(51, 70)
        Me.P6txtNotes1.MaxLength = 44
        Me.P6txtNotes1.Name = "P6txtNotes1"
        Me.P6txtNotes1.Size = New System.Drawing.Size(155, 20)
        Me.P6txtNotes1.TabIndex = 17
        '
        'P6txtPicture1
        '
        Me.P6txtPicture1.Location = New System.Drawing.Point(117, 44)
        Me.P6txtPicture1.Name = "P6txtPicture1"
        Me.P6txtPicture1.Size = New System.Drawing.Size(89, 20)
        Me.P6txtPicture1.TabIndex = 16
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 51)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 13)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Picture"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnBrowse9)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.lblNotes5)
        Me.GroupBox5.Controls.Add(Me.P5txtItem1)
        Me.GroupBox5.Controls.Add(Me.P5txtNotes1)
        Me.GroupBox5.Controls.Add(Me.P5txtPicture1)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 423)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(214, 100)
        Me.GroupBox5.TabIndex = 44
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Item9"
        '
        'btnBrowse9
        '
        Me.btnBrowse9.Location = New System.Drawing.Point(51, 44)
        Me.btnBrowse9.Name = "btnBrowse9"
        Me.btnBrowse9.Size = New System.Drawing.Size(60, 23)
        Me.btnBrowse9.TabIndex = 53
        Me.btnBrowse9.Text = "Browse"
        Me.btnBrowse9.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 25)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Item"
        '
        'lblNotes5
        '
        Me.lblNotes5.AutoSize = True
        Me.lblNotes5.Location = New System.Drawing.Point(6, 77)
        Me.lblNotes5.Name = "lblNotes5"
        Me.lblNotes5.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes5.TabIndex = 5
        Me.lblNotes5.Text = "Notes"
        '
        'P5txtItem1
        '
        Me.P5txtItem1.Location = New System.Drawing.Point(51, 18)
        Me.P5txtItem1.MaxLength = 30
        Me.P5txtItem1.Name = "P5txtItem1"
        Me.P5txtItem1.Size = New System.Drawing.Size(155, 20)
        Me.P5txtItem1.TabIndex = 12
        '
        'P5txtNotes1
        '
        Me.P5txtNotes1.Location = New System.Drawing.Point(51, 70)
        Me.P5txtNotes1.MaxLength = 44
        Me.P5txtNotes1.Name = "P5txtNotes1"
        Me.P5txtNotes1.Size = New System.Drawing.Size(155, 20)
        Me.P5txtNotes1.TabIndex = 14
        '
        'P5txtPicture1
        '
        Me.P5txtPicture1.Location = New System.Drawing.Point(117, 44)
        Me.P5txtPicture1.Name = "P5txtPicture1"
        Me.P5txtPicture1.Size = New System.Drawing.Size(89, 20)
        Me.P5txtPicture1.TabIndex = 13
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 51)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 13)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "Picture"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnBrowse7)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.lblNotes4)
        Me.GroupBox4.Controls.Add(Me.P4txtItem1)
        Me.GroupBox4.Controls.Add(Me.P4txtNotes1)
        Me.GroupBox4.Controls.Add(Me.P4txtPicture1)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 321)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(214, 100)
        Me.GroupBox4.TabIndex = 43
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Item7"
        '
        'btnBrowse7
        '
        Me.btnBrowse7.Location = New System.Drawing.Point(51, 44)
        Me.btnBrowse7.Name = "btnBrowse7"
        Me.btnBrowse7.Size = New System.Drawing.Size(60, 23)
        Me.btnBrowse7.TabIndex = 53
        Me.btnBrowse7.Text = "Browse"
        Me.btnBrowse7.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Item"
        '
        'lblNotes4
        '
        Me.lblNotes4.AutoSize = True
        Me.lblNotes4.Location = New System.Drawing.Point(6, 77)
        Me.lblNotes4.Name = "lblNotes4"
        Me.lblNotes4.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes4.TabIndex = 5
        Me.lblNotes4.Text = "Notes"
        '
        'P4txtItem1
        '
        Me.P4txtItem1.Location = New System.Drawing.Point(51, 18)
        Me.P4txtItem1.MaxLength = 30
        Me.P4txtItem1.Name = "P4txtItem1"
        Me.P4txtItem1.Size = New System.Drawing.Size(155, 20)
        Me.P4txtItem1.TabIndex = 9
        '
        'P4txtNotes1
        '
        Me.P4txtNotes1.Location = New System.Drawing.Point(51, 70)
        Me.P4txtNotes1.MaxLength = 44
        Me.P4txtNotes1.Name = "P4txtNotes1"
        Me.P4txtNotes1.Size = New System.Drawing.Size(155, 20)
        Me.P4txtNotes1.TabIndex = 11
        '
        'P4txtPicture1
        '
        Me.P4txtPicture1.Location = New System.Drawing.Point(117, 44)
        Me.P4txtPicture1.Name = "P4txtPicture1"
        Me.P4txtPicture1.Size = New System.Drawing.Size(89, 20)
        Me.P4txtPicture1.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Picture"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnBrowse5)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.lblNotes3)
        Me.GroupBox3.Controls.Add(Me.P3txtItem1)
        Me.GroupBox3.Controls.Add(Me.P3txtNotes1)
        Me.GroupBox3.Controls.Add(Me.P3txtPicture1)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 215)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(214, 100)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Item5"
        '
        'btnBrowse5
        '
        Me.btnBrowse5.Location = New System.Drawing.Point(51, 44)
        Me.btnBrowse5.Name = "btnBrowse5"
        Me.btnBrowse5.Size = New System.Drawing.Size(60, 23)
        Me.btnBrowse5.TabIndex = 54
        Me.btnBrowse5.Text = "Browse"
        Me.btnBrowse5.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Item"
        '
        'lblNotes3
        '
        Me.lblNotes3.AutoSize = True
        Me.lblNotes3.Location = New System.Drawing.Point(6, 77)
        Me.lblNotes3.Name = "lblNotes3"
        Me.lblNotes3.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes3.TabIndex = 5
        Me.lblNotes3.Text = "Notes"
        '
        'P3txtItem1
        '
        Me.P3txtItem1.Location = New System.Drawing.Point(51, 18)
        Me.P3txtItem1.MaxLength = 30
        Me.P3txtItem1.Name = "P3txtItem1"
        Me.P3txtItem1.Size = New System.Drawing.Size(155, 20)
        Me.P3txtItem1.TabIndex = 6
        '
        'P3txtNotes1
        '
        Me.P3txtNotes1.Location = New System.Drawing.Point(51, 70)
        Me.P3txtNotes1.MaxLength = 44
        Me.P3txtNotes1.Name = "P3txtNotes1"
        Me.P3txtNotes1.Size = New System.Drawing.Size(155, 20)
        Me.P3txtNotes1.TabIndex = 8
        '
        'P3txtPicture1
        '
        Me.P3txtPicture1.Location = New System.Drawing.Point(117, 44)
        Me.P3txtPicture1.Name = "P3txtPicture1"
        Me.P3txtPicture1.Size = New System.Drawing.Size(89, 20)
        Me.P3txtPicture1.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Picture"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnBrowse3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.lblNotes2)
        Me.GroupBox2.Controls.Add(Me.P2txtItem1)
        Me.GroupBox2.Controls.Add(Me.P2txtNotes1)
        Me.GroupBox2.Controls.Add(Me.P2txtPicture1)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 109)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(214, 100)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Item3"
        '
        'btnBrowse3
        '
        Me.btnBrowse3.Location = New System.Drawing.Point(51, 44)
        Me.btnBrowse3.Name = "btnBrowse3"
        Me.btnBrowse3.Size = New System.Drawing.Size(60, 23)
        Me.btnBrowse3.TabIndex = 53
        Me.btnBrowse3.Text = "Browse"
        Me.btnBrowse3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Item"
        '
        'lblNotes2
        '
        Me.lblNotes2.AutoSize = True
        Me.lblNotes2.Location = New System.Drawing.Point(6, 77)
        Me.lblNotes2.Name = "lblNotes2"
        Me.lblNotes2.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes2.TabIndex = 5
        Me.lblNotes2.Text = "Notes"
        '
        'P2txtItem1
        '
        Me.P2txtItem1.Location = New System.Drawing.Point(51, 18)
        Me.P2txtItem1.MaxLength = 30
        Me.P2txtItem1.Name = "P2txtItem1"
        Me.P2txtItem1.Size = New System.Drawing.Size(155, 20)
        Me.P2txtItem1.TabIndex = 3
        '
        'P2txtNotes1
        '
        Me.P2txtNotes1.Location = New System.Drawing.Point(51, 70)
        Me.P2txtNotes1.MaxLength = 44
        Me.P2txtNotes1.Name = "P2txtNotes1"
        Me.P2txtNotes1.Size = New System.Drawing.Size(155, 20)
        Me.P2txtNotes1.TabIndex = 5
        '
        'P2txtPicture1
        '
        Me.P2txtPicture1.Location = New System.Drawing.Point(117, 44)
        Me.P2txtPicture1.Name = "P2txtPicture1"
        Me.P2txtPicture1.Size = New System.Drawing.Size(89, 20)
        Me.P2txtPicture1.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Picture"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(541, 49)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(41, 23)
        Me.btnReset.TabIndex = 27
        Me.btnReset.Text = "Clear"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnBrowse1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblNotes1)
        Me.GroupBox1.Controls.Add(Me.P1txtItem1)
        Me.GroupBox1.Controls.Add(Me.P1txtNotes1)
        Me.GroupBox1.Controls.Add(Me.P1txtPicture1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(214, 100)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Item1"
        '
        'btnBrowse1
        '
        Me.btnBrowse1.Location = New System.Drawing.Point(51, 42)
        Me.btnBrowse1.Name = "btnBrowse1"
        Me.btnBrowse1.Size = New System.Drawing.Size(60, 23)
        Me.btnBrowse1.TabIndex = 52
        Me.btnBrowse1.Text = "Browse"
        Me.btnBrowse1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Item"
        '
        'lblNotes1
        '
        Me.lblNotes1.AutoSize = True
        Me.lblNotes1.Location = New System.Drawing.Point(6, 77)
        Me.lblNotes1.Name = "lblNotes1"
        Me.lblNotes1.Size = New System.Drawing.Size(35, 13)
        Me.lblNotes1.TabIndex = 5
        Me.lblNotes1.Text = "Notes"
        '
        'P1txtItem1
        '
        Me.P1txtItem1.Location = New System.Drawing.Point(51, 18)
        Me.P1txtItem1.MaxLength = 30
        Me.P1txtItem1.Name = "P1txtItem1"
        Me.P1txtItem1.Size = New System.Drawing.Size(155, 20)
        Me.P1txtItem1.TabIndex = 0
        '
        'P1txtNotes1
        '
        Me.P1txtNotes1.Location = New System.Drawing.Point(51, 70)
        Me.P1txtNotes1.MaxLength = 44
        Me.P1txtNotes1.Name = "P1txtNotes1"
        Me.P1txtNotes1.Size = New System.Drawing.Size(155, 20)
        Me.P1txtNotes1.TabIndex = 2
        '
        'P1txtPicture1
        '
        Me.P1txtPicture1.Location = New System.Drawing.Point(117, 44)
        Me.P1txtPicture1.Name = "P1txtPicture1"
        Me.P1txtPicture1.Size = New System.Drawing.Size(89, 20)
        Me.P1txtPicture1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Picture"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Item"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 77)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Notes"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(51, 18)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 20)
        Me.TextBox1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(51, 70)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(155, 20)
        Me.TextBox2.TabIndex = 4
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(51, 44)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(155, 20)
        Me.TextBox3.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Picture"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 25)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Item"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 77)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Notes"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(51, 18)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(155, 20)
        Me.TextBox4.TabIndex = 0
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(51, 70)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(155, 20)
        Me.TextBox5.TabIndex = 4
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(51, 44)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(155, 20)
        Me.TextBox6.TabIndex = 2
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 51)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Picture"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 25)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Item"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 77)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 13)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Notes"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(51, 18)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(155, 20)
        Me.TextBox7.TabIndex = 0
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(51, 70)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(155, 20)
        Me.TextBox8.TabIndex = 4
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(51, 44)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(155, 20)
        Me.TextBox9.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 51)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "Picture"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(27, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Item"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 77)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 13)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "Notes"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(51, 18)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(155, 20)
        Me.TextBox10.TabIndex = 0
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(51, 70)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(155, 20)
        Me.TextBox11.TabIndex = 4
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(51, 44)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(155, 20)
        Me.TextBox12.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 51)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 13)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Picture"
        '
        'Picdlg
        '
        Me.Picdlg.DefaultExt = "clst"
        Me.Picdlg.Filter = "Pictures|*.jpg;*.gif;*.bmp;*.png;*.JPG;*.GIF;*.BMP;*.PNG"
        Me.Picdlg.RestoreDirectory = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(236, 64)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(174, 112)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'btnNew
        '
        Me.btnNew.Image = CType(resources.GetObject("btnNew.Image"), System.Drawing.Image)
        Me.btnNew.Location = New System.Drawing.Point(4, 4)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(116, 54)
        Me.btnNew.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btnNew.TabIndex = 0
        Me.btnNew.TabStop = False
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(373, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(114, 54)
        Me.btnPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.TabStop = False
        '
        'btnEmail
        '
        Me.btnEmail.Image = CType(resources.GetObject("btnEmail.Image"), System.Drawing.Image)
        Me.btnEmail.Location = New System.Drawing.Point(496, 4)
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(115, 54)
        Me.btnEmail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btnEmail.TabIndex = 4
        Me.btnEmail.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(127, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(114, 54)
        Me.btnSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btnSave.TabIndex = 1
        Me.btnSave.TabStop = False
        '
        'btnOpen
        '
        Me.btnOpen.Image = CType(resources.GetObject("btnOpen.Image"), System.Drawing.Image)
        Me.btnOpen.Location = New System.Drawing.Point(250, 4)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(114, 54)
        Me.btnOpen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btnOpen.TabIndex = 2
        Me.btnOpen.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LimeGreen
        Me.ClientSize = New System.Drawing.Size(592, 704)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "123 Easy Christmas List Creator"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Page1.ResumeLayout(False)
        Me.Page1.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOpen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPreview As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Savedlg As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Opendlg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnEmail As System.Windows.Forms.PictureBox
    Friend WithEvents btnPrint As System.Windows.Forms.PictureBox
    Friend WithEvents btnOpen As System.Windows.Forms.PictureBox
    Friend WithEvents btnSave As System.Windows.Forms.PictureBox
    Friend WithEvents btnNew As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Page1 As System.Windows.Forms.TabPage
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblNotes1 As System.Windows.Forms.Label
    Friend WithEvents P1txtItem1 As System.Windows.Forms.TextBox
    Friend WithEvents P1txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents P1txtPicture1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblNotes10 As System.Windows.Forms.Label
    Friend WithEvents P10txtItem1 As System.Windows.Forms.TextBox
    Friend WithEvents P10txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents P10txtPicture1 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents lblNotes9 As System.Windows.Forms.Label
    Friend WithEvents P9txtItem1 As System.Windows.Forms.TextBox
    Friend WithEvents P9txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents P9txtPicture1 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblNotes8 As System.Windows.Forms.Label
    Friend WithEvents P8txtItem1 As System.Windows.Forms.TextBox
    Friend WithEvents P8txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents P8txtPicture1 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblNotes7 As System.Windows.Forms.Label
    Friend WithEvents P7txtItem1 As System.Windows.Forms.TextBox
    Friend WithEvents P7txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents P7txtPicture1 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblNotes6 As System.Windows.Forms.Label
    Friend WithEvents P6txtItem1 As System.Windows.Forms.TextBox
    Friend WithEvents P6txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents P6txtPicture1 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblNotes5 As System.Windows.Forms.Label
    Friend WithEvents P5txtItem1 As System.Windows.Forms.TextBox
    Friend WithEvents P5txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents P5txtPicture1 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblNotes4 As System.Windows.Forms.Label
    Friend WithEvents P4txtItem1 As System.Windows.Forms.TextBox
    Friend WithEvents P4txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents P4txtPicture1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblNotes3 As System.Windows.Forms.Label
    Friend WithEvents P3txtItem1 As System.Windows.Forms.TextBox
    Friend WithEvents P3txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents P3txtPicture1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblNotes2 As System.Windows.Forms.Label
    Friend WithEvents P2txtItem1 As System.Windows.Forms.TextBox
    Friend WithEvents P2txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents P2txtPicture1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents cboColours As System.Windows.Forms.ComboBox
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents btnBrowse7 As System.Windows.Forms.Button
    Friend WithEvents btnBrowse5 As System.Windows.Forms.Button
    Friend WithEvents btnBrowse3 As System.Windows.Forms.Button
    Friend WithEvents btnBrowse1 As System.Windows.Forms.Button
    Friend WithEvents btnBrowse9 As System.Windows.Forms.Button
    Friend WithEvents btnBrowse10 As System.Windows.Forms.Button
    Friend WithEvents btnBrowse8 As System.Windows.Forms.Button
    Friend WithEvents btnBrowse6 As System.Windows.Forms.Button
    Friend WithEvents btnBrowse4 As System.Windows.Forms.Button
    Friend WithEvents btnBrowse2 As System.Windows.Forms.Button
    Friend WithEvents Picdlg As System.Windows.Forms.OpenFileDialog

End Class
