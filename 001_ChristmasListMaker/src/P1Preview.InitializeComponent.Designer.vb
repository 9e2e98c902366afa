Partial Class P1Preview
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(P1Preview))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Picture4 = New System.Windows.Forms.PictureBox
        Me.Name4 = New System.Windows.Forms.Label
        Me.notes4 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Picture3 = New System.Windows.Forms.PictureBox
        Me.Name3 = New System.Windows.Forms.Label
        Me.notes3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Picture2 = New System.Windows.Forms.PictureBox
        Me.Name2 = New System.Windows.Forms.Label
        Me.notes2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.Name1 = New System.Windows.Forms.Label
        Me.Notes1 = New System.Windows.Forms.Label
        Me.notes4888 = New System.Windows.Forms.Label
        Me.Name4666 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.P1grp1 = New System.Windows.Forms.GroupBox
        Me.P1Picture1 = New System.Windows.Forms.PictureBox
        Me.P1Notes1 = New System.Windows.Forms.Label
        Me.P1Name1 = New System.Windows.Forms.Label
        Me.P1grp6 = New System.Windows.Forms.GroupBox
        Me.P1Picture6 = New System.Windows.Forms.PictureBox
        Me.P1Notes6 = New System.Windows.Forms.Label
        Me.P1Name6 = New System.Windows.Forms.Label
        Me.P1grp7 = New System.Windows.Forms.GroupBox
        Me.P1Picture7 = New System.Windows.Forms.PictureBox
        Me.P1Notes7 = New System.Windows.Forms.Label
        Me.P1Name7 = New System.Windows.Forms.Label
        Me.P1grp2 = New System.Windows.Forms.GroupBox
        Me.P1Picture2 = New System.Windows.Forms.PictureBox
        Me.P1Notes2 = New System.Windows.Forms.Label
        Me.P1Name2 = New System.Windows.Forms.Label
        Me.P1grp8 = New System.Windows.Forms.GroupBox
        Me.P1Picture8 = New System.Windows.Forms.PictureBox
        Me.P1Notes8 = New System.Windows.Forms.Label
        Me.P1Name8 = New System.Windows.Forms.Label
        Me.P1grp3 = New System.Windows.Forms.GroupBox
        Me.P1Picture3 = New System.Windows.Forms.PictureBox
        Me.P1Notes3 = New System.Windows.Forms.Label
        Me.P1Name3 = New System.Windows.Forms.Label
        Me.P1grp9 = New System.Windows.Forms.GroupBox
        Me.P1Picture9 = New System.Windows.Forms.PictureBox
        Me.P1Notes9 = New System.Windows.Forms.Label
        Me.P1Name9 = New System.Windows.Forms.Label
        Me.P1grp4 = New System.Windows.Forms.GroupBox
        Me.P1Picture4 = New System.Windows.Forms.PictureBox
        Me.P1Notes4 = New System.Windows.Forms.Label
        Me.P1Name4 = New System.Windows.Forms.Label
        Me.P1grp10 = New System.Windows.Forms.GroupBox
        Me.P1Picture10 = New System.Windows.Forms.PictureBox
        Me.P1Notes10 = New System.Windows.Forms.Label
        Me.P1Name10 = New System.Windows.Forms.Label
        Me.P1grp5 = New System.Windows.Forms.GroupBox
        Me.P1Picture5 = New System.Windows.Forms.PictureBox
        Me.P1Notes5 = New System.Windows.Forms.Label
        Me.P1Name5 = New System.Windows.Forms.Label
        Me.imgPoweredby = New System.Windows.Forms.PictureBox
        Me.Print = New EvriTra.FormPrintHelperComponent(Me.components)
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1grp1.SuspendLayout()
        CType(Me.P1Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1grp6.SuspendLayout()
        CType(Me.P1Picture6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1grp7.SuspendLayout()
        CType(Me.P1Picture7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1grp2.SuspendLayout()
        CType(Me.P1Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1grp8.SuspendLayout()
        CType(Me.P1Picture8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1grp3.SuspendLayout()
        CType(Me.P1Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1grp9.SuspendLayout()
        CType(Me.P1Picture9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1grp4.SuspendLayout()
        CType(Me.P1Picture4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1grp10.SuspendLayout()
        CType(Me.P1Picture10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1grp5.SuspendLayout()
        CType(Me.P1Picture5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgPoweredby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Print, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.Print.SetBackColour(Me.GroupBox1, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.GroupBox1, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.GroupBox1.Controls.Add(Me.Picture4)
        Me.GroupBox1.Controls.Add(Me.Name4)
        Me.GroupBox1.Controls.Add(Me.notes4)
        Me.Print.SetDataOverflowAction(Me.GroupBox1, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.GroupBox1, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.GroupBox1, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 656)
        Me.Print.SetMultiPagePrintMethod(Me.GroupBox1, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.GroupBox1.Name = "GroupBox1"
        Me.Print.SetPrint(Me.GroupBox1, False)
        Me.Print.SetPrintFont(Me.GroupBox1, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.GroupBox1, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.GroupBox1, CType(resources.GetObject("GroupBox1.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.GroupBox1, "Text")
        Me.GroupBox1.Size = New System.Drawing.Size(493, 258)
        Me.Print.SetStretch(Me.GroupBox1, False)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.Print.SetTrimming(Me.GroupBox1, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.GroupBox1, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Picture4
        '
        Me.Print.SetBackColour(Me.Picture4, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Picture4, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Picture4, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.Picture4, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Picture4, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Picture4.Location = New System.Drawing.Point(75, 9)
        Me.Print.SetMultiPagePrintMethod(Me.Picture4, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Picture4.Name = "Picture4"
        Me.Print.SetPrint(Me.Picture4, False)
        Me.Print.SetPrintFont(Me.Picture4, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Picture4, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Picture4, CType(resources.GetObject("Picture4.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Picture4, "Text")
        Me.Picture4.Size = New System.Drawing.Size(366, 196)
        Me.Picture4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.Picture4, False)
        Me.Picture4.TabIndex = 0
        Me.Picture4.TabStop = False
        Me.Print.SetTrimming(Me.Picture4, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Picture4, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Name4
        '
        Me.Name4.AutoSize = True
        Me.Print.SetBackColour(Me.Name4, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Name4, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Name4, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Name4.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Name4, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Name4, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Name4.Location = New System.Drawing.Point(213, 208)
        Me.Print.SetMultiPagePrintMethod(Me.Name4, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Name4.Name = "Name4"
        Me.Print.SetPrint(Me.Name4, False)
        Me.Print.SetPrintFont(Me.Name4, New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Name4, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Name4, CType(resources.GetObject("Name4.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Name4, "Text")
        Me.Name4.Size = New System.Drawing.Size(55, 20)
        Me.Print.SetStretch(Me.Name4, False)
        Me.Name4.TabIndex = 1
        Me.Name4.Text = "Label6"
        Me.Print.SetTrimming(Me.Name4, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Name4, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'notes4
        '
        Me.notes4.AutoSize = True
        Me.Print.SetBackColour(Me.notes4, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.notes4, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.notes4, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.notes4.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.notes4, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.notes4, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.notes4.Location = New System.Drawing.Point(214, 240)
        Me.Print.SetMultiPagePrintMethod(Me.notes4, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.notes4.Name = "notes4"
        Me.Print.SetPrint(Me.notes4, False)
        Me.Print.SetPrintFont(Me.notes4, New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.notes4, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.notes4, CType(resources.GetObject("notes4.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.notes4, "Text")
        Me.notes4.Size = New System.Drawing.Size(42, 15)
        Me.Print.SetStretch(Me.notes4, False)
        Me.notes4.TabIndex = 2
        Me.notes4.Text = "Notes1"
        Me.Print.SetTrimming(Me.notes4, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.notes4, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'GroupBox4
        '
        Me.Print.SetBackColour(Me.GroupBox4, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.GroupBox4, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.GroupBox4.Controls.Add(Me.Picture3)
        Me.GroupBox4.Controls.Add(Me.Name3)
        Me.GroupBox4.Controls.Add(Me.notes3)
        Me.Print.SetDataOverflowAction(Me.GroupBox4, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.GroupBox4, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.GroupBox4, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.GroupBox4.Location = New System.Drawing.Point(172, 534)
        Me.Print.SetMultiPagePrintMethod(Me.GroupBox4, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.GroupBox4.Name = "GroupBox4"
        Me.Print.SetPrint(Me.GroupBox4, False)
        Me.Print.SetPrintFont(Me.GroupBox4, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.GroupBox4, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.GroupBox4, CType(resources.GetObject("GroupBox4.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.GroupBox4, "Text")
        Me.GroupBox4.Size = New System.Drawing.Size(493, 258)
        Me.Print.SetStretch(Me.GroupBox4, False)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.Print.SetTrimming(Me.GroupBox4, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.GroupBox4, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Picture3
        '
        Me.Print.SetBackColour(Me.Picture3, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Picture3, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Picture3, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.Picture3, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Picture3, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Picture3.Location = New System.Drawing.Point(75, 9)
        Me.Print.SetMultiPagePrintMethod(Me.Picture3, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Picture3.Name = "Picture3"
        Me.Print.SetPrint(Me.Picture3, False)
        Me.Print.SetPrintFont(Me.Picture3, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Picture3, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Picture3, CType(resources.GetObject("Picture3.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Picture3, "Text")
        Me.Picture3.Size = New System.Drawing.Size(366, 196)
        Me.Picture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.Picture3, False)
        Me.Picture3.TabIndex = 0
        Me.Picture3.TabStop = False
        Me.Print.SetTrimming(Me.Picture3, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Picture3, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Name3
        '
        Me.Name3.AutoSize = True
        Me.Print.SetBackColour(Me.Name3, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Name3, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Name3, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Name3.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Name3, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Name3, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Name3.Location = New System.Drawing.Point(213, 208)
        Me.Print.SetMultiPagePrintMethod(Me.Name3, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Name3.Name = "Name3"
        Me.Print.SetPrint(Me.Name3, False)
        Me.Print.SetPrintFont(Me.Name3, New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Name3, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Name3, CType(resources.GetObject("Name3.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Name3, "Text")
        Me.Name3.Size = New System.Drawing.Size(55, 20)
        Me.Print.SetStretch(Me.Name3, False)
        Me.Name3.TabIndex = 1
        Me.Name3.Text = "Label6"
        Me.Print.SetTrimming(Me.Name3, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Name3, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'notes3
        '
        Me.notes3.AutoSize = True
        Me.Print.SetBackColour(Me.notes3, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.notes3, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.notes3, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.notes3.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.notes3, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.notes3, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.notes3.Location = New System.Drawing.Point(214, 240)
        Me.Print.SetMultiPagePrintMethod(Me.notes3, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.notes3.Name = "notes3"
        Me.Print.SetPrint(Me.notes3, False)
        Me.Print.SetPrintFont(Me.notes3, New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.notes3, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.notes3, CType(resources.GetObject("notes3.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.notes3, "Text")
        Me.notes3.Size = New System.Drawing.Size(42, 15)
        Me.Print.SetStretch(Me.notes3, False)
        Me.notes3.TabIndex = 2
        Me.notes3.Text = "Notes1"
        Me.Print.SetTrimming(Me.notes3, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.notes3, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'GroupBox3
        '
        Me.Print.SetBackColour(Me.GroupBox3, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.GroupBox3, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.GroupBox3.Controls.Add(Me.Picture2)
        Me.GroupBox3.Controls.Add(Me.Name2)
        Me.GroupBox3.Controls.Add(Me.notes2)
        Me.Print.SetDataOverflowAction(Me.GroupBox3, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.GroupBox3, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.GroupBox3, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.GroupBox3.Location = New System.Drawing.Point(172, 270)
        Me.Print.SetMultiPagePrintMethod(Me.GroupBox3, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.GroupBox3.Name = "GroupBox3"
        Me.Print.SetPrint(Me.GroupBox3, False)
        Me.Print.SetPrintFont(Me.GroupBox3, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.GroupBox3, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.GroupBox3, CType(resources.GetObject("GroupBox3.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.GroupBox3, "Text")
        Me.GroupBox3.Size = New System.Drawing.Size(493, 258)
        Me.Print.SetStretch(Me.GroupBox3, False)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.Print.SetTrimming(Me.GroupBox3, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.GroupBox3, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Picture2
        '
        Me.Print.SetBackColour(Me.Picture2, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Picture2, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Picture2, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.Picture2, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Picture2, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Picture2.Location = New System.Drawing.Point(75, 9)
        Me.Print.SetMultiPagePrintMethod(Me.Picture2, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Picture2.Name = "Picture2"
        Me.Print.SetPrint(Me.Picture2, False)
        Me.Print.SetPrintFont(Me.Picture2, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Picture2, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Picture2, CType(resources.GetObject("Picture2.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Picture2, "Text")
        Me.Picture2.Size = New System.Drawing.Size(366, 196)
        Me.Picture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.Picture2, False)
        Me.Picture2.TabIndex = 0
        Me.Picture2.TabStop = False
        Me.Print.SetTrimming(Me.Picture2, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Picture2, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Name2
        '
        Me.Name2.AutoSize = True
        Me.Print.SetBackColour(Me.Name2, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Name2, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Name2, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Name2.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Name2, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Name2, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Name2.Location = New System.Drawing.Point(213, 208)
        Me.Print.SetMultiPagePrintMethod(Me.Name2, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Name2.Name = "Name2"
        Me.Print.SetPrint(Me.Name2, False)
        Me.Print.SetPrintFont(Me.Name2, New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Name2, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Name2, CType(resources.GetObject("Name2.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Name2, "Text")
        Me.Name2.Size = New System.Drawing.Size(55, 20)
        Me.Print.SetStretch(Me.Name2, False)
        Me.Name2.TabIndex = 1
        Me.Name2.Text = "Label4"
        Me.Print.SetTrimming(Me.Name2, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Name2, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'notes2
        '
        Me.notes2.AutoSize = True
        Me.Print.SetBackColour(Me.notes2, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.notes2, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.notes2, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.notes2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.notes2, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.notes2, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.notes2.Location = New System.Drawing.Point(214, 240)
        Me.Print.SetMultiPagePrintMethod(Me.notes2, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.notes2.Name = "notes2"
        Me.Print.SetPrint(Me.notes2, False)
        Me.Print.SetPrintFont(Me.notes2, New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.notes2, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.notes2, CType(resources.GetObject("notes2.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.notes2, "Text")
        Me.notes2.Size = New System.Drawing.Size(42, 15)
        Me.Print.SetStretch(Me.notes2, False)
        Me.notes2.TabIndex = 2
        Me.notes2.Text = "Notes1"
        Me.Print.SetTrimming(Me.notes2, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.notes2, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'GroupBox2
        '
        Me.Print.SetBackColour(Me.GroupBox2, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.GroupBox2, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.GroupBox2.Controls.Add(Me.Picture1)
        Me.GroupBox2.Controls.Add(Me.Name1)
        Me.GroupBox2.Controls.Add(Me.Notes1)
        Me.Print.SetDataOverflowAction(Me.GroupBox2, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.GroupBox2, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.GroupBox2, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.GroupBox2.Location = New System.Drawing.Point(172, 6)
        Me.Print.SetMultiPagePrintMethod(Me.GroupBox2, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.GroupBox2.Name = "GroupBox2"
        Me.Print.SetPrint(Me.GroupBox2, False)
        Me.Print.SetPrintFont(Me.GroupBox2, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.GroupBox2, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.GroupBox2, CType(resources.GetObject("GroupBox2.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.GroupBox2, "Text")
        Me.GroupBox2.Size = New System.Drawing.Size(493, 258)
        Me.Print.SetStretch(Me.GroupBox2, False)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.Print.SetTrimming(Me.GroupBox2, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.GroupBox2, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Picture1
        '
        Me.Print.SetBackColour(Me.Picture1, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Picture1, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Picture1, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.Picture1, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Picture1, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Picture1.Location = New System.Drawing.Point(75, 9)
        Me.Print.SetMultiPagePrintMethod(Me.Picture1, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Picture1.Name = "Picture1"
        Me.Print.SetPrint(Me.Picture1, False)
        Me.Print.SetPrintFont(Me.Picture1, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Picture1, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Picture1, CType(resources.GetObject("Picture1.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Picture1, "Text")
        Me.Picture1.Size = New System.Drawing.Size(366, 196)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.Picture1, False)
        Me.Picture1.TabIndex = 0
        Me.Picture1.TabStop = False
        Me.Print.SetTrimming(Me.Picture1, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Picture1, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Name1
        '
        Me.Name1.AutoSize = True
        Me.Print.SetBackColour(Me.Name1, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Name1, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Name1, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Name1.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Name1, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Name1, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Name1.Location = New System.Drawing.Point(213, 208)
        Me.Print.SetMultiPagePrintMethod(Me.Name1, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Name1.Name = "Name1"
        Me.Print.SetPrint(Me.Name1, False)
        Me.Print.SetPrintFont(Me.Name1, New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Name1, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Name1, CType(resources.GetObject("Name1.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Name1, "Text")
        Me.Name1.Size = New System.Drawing.Size(55, 20)
        Me.Print.SetStretch(Me.Name1, False)
        Me.Name1.TabIndex = 1
        Me.Name1.Text = "Label2"
        Me.Print.SetTrimming(Me.Name1, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Name1, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Notes1
        '
        Me.Notes1.AutoSize = True
        Me.Print.SetBackColour(Me.Notes1, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Notes1, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Notes1, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Notes1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Notes1, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Notes1, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Notes1.Location = New System.Drawing.Point(214, 240)
        Me.Print.SetMultiPagePrintMethod(Me.Notes1, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Notes1.Name = "Notes1"
        Me.Print.SetPrint(Me.Notes1, False)
        Me.Print.SetPrintFont(Me.Notes1, New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Notes1, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Notes1, CType(resources.GetObject("Notes1.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Notes1, "Text")
        Me.Notes1.Size = New System.Drawing.Size(42, 15)
        Me.Print.SetStretch(Me.Notes1, False)
        Me.Notes1.TabIndex = 2
        Me.Notes1.Text = "Notes1"
        Me.Print.SetTrimming(Me.Notes1, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Notes1, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'notes4888
        '
        Me.notes4888.AutoSize = True
        Me.Print.SetBackColour(Me.notes4888, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.notes4888, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.notes4888, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.notes4888.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.notes4888, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.notes4888, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.notes4888.Location = New System.Drawing.Point(437, 1008)
        Me.Print.SetMultiPagePrintMethod(Me.notes4888, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.notes4888.Name = "notes4888"
        Me.Print.SetPrint(Me.notes4888, False)
        Me.Print.SetPrintFont(Me.notes4888, New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.notes4888, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.notes4888, CType(resources.GetObject("notes4888.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.notes4888, "Text")
        Me.notes4888.Size = New System.Drawing.Size(42, 15)
        Me.Print.SetStretch(Me.notes4888, False)
        Me.notes4888.TabIndex = 11
        Me.notes4888.Text = "Notes1"
        Me.Print.SetTrimming(Me.notes4888, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.notes4888, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Name4666
        '
        Me.Name4666.AutoSize = True
        Me.Print.SetBackColour(Me.Name4666, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Name4666, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Name4666, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Name4666.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Name4666, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Name4666, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Name4666.Location = New System.Drawing.Point(436, 979)
        Me.Print.SetMultiPagePrintMethod(Me.Name4666, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Name4666.Name = "Name4666"
        Me.Print.SetPrint(Me.Name4666, False)
        Me.Print.SetPrintFont(Me.Name4666, New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Name4666, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Name4666, CType(resources.GetObject("Name4666.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Name4666, "Text")
        Me.Name4666.Size = New System.Drawing.Size(55, 20)
        Me.Print.SetStretch(Me.Name4666, False)
        Me.Name4666.TabIndex = 10
        Me.Name4666.Text = "Label7"
        Me.Print.SetTrimming(Me.Name4666, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Name4666, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'GroupBox5
        '
        Me.Print.SetBackColour(Me.GroupBox5, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.GroupBox5, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.GroupBox5.Controls.Add(Me.PictureBox1)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.Print.SetDataOverflowAction(Me.GroupBox5, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.GroupBox5, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.GroupBox5, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 656)
        Me.Print.SetMultiPagePrintMethod(Me.GroupBox5, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.GroupBox5.Name = "GroupBox5"
        Me.Print.SetPrint(Me.GroupBox5, False)
        Me.Print.SetPrintFont(Me.GroupBox5, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.GroupBox5, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.GroupBox5, CType(resources.GetObject("GroupBox5.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.GroupBox5, "Text")
        Me.GroupBox5.Size = New System.Drawing.Size(493, 258)
        Me.Print.SetStretch(Me.GroupBox5, False)
        Me.GroupBox5.TabIndex = 22
        Me.GroupBox5.TabStop = False
        Me.Print.SetTrimming(Me.GroupBox5, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.GroupBox5, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'PictureBox1
        '
        Me.Print.SetBackColour(Me.PictureBox1, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.PictureBox1, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.PictureBox1, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.PictureBox1, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.PictureBox1, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.PictureBox1.Location = New System.Drawing.Point(75, 9)
        Me.Print.SetMultiPagePrintMethod(Me.PictureBox1, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.PictureBox1.Name = "PictureBox1"
        Me.Print.SetPrint(Me.PictureBox1, False)
        Me.Print.SetPrintFont(Me.PictureBox1, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.PictureBox1, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.PictureBox1, CType(resources.GetObject("PictureBox1.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.PictureBox1, "Text")
        Me.PictureBox1.Size = New System.Drawing.Size(366, 196)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.PictureBox1, False)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.Print.SetTrimming(Me.PictureBox1, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.PictureBox1, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Print.SetBackColour(Me.Label2, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Label2, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Label2, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Label2, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Label2, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Label2.Location = New System.Drawing.Point(213, 208)
        Me.Print.SetMultiPagePrintMethod(Me.Label2, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Label2.Name = "Label2"
        Me.Print.SetPrint(Me.Label2, False)
        Me.Print.SetPrintFont(Me.Label2, New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Label2, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Label2, CType(resources.GetObject("Label2.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Label2, "Text")
        Me.Label2.Size = New System.Drawing.Size(55, 20)
        Me.Print.SetStretch(Me.Label2, False)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Label6"
        Me.Print.SetTrimming(Me.Label2, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Label2, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Print.SetBackColour(Me.Label3, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Label3, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Label3, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Label3, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Label3, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Label3.Location = New System.Drawing.Point(214, 240)
        Me.Print.SetMultiPagePrintMethod(Me.Label3, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Label3.Name = "Label3"
        Me.Print.SetPrint(Me.Label3, False)
        Me.Print.SetPrintFont(Me.Label3, New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Label3, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Label3, CType(resources.GetObject("Label3.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Label3, "Text")
        Me.Label3.Size = New System.Drawing.Size(42, 15)
        Me.Print.SetStretch(Me.Label3, False)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Notes1"
        Me.Print.SetTrimming(Me.Label3, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Label3, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'GroupBox6
        '
        Me.Print.SetBackColour(Me.GroupBox6, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.GroupBox6, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.GroupBox6.Controls.Add(Me.PictureBox2)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.Print.SetDataOverflowAction(Me.GroupBox6, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.GroupBox6, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.GroupBox6, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.GroupBox6.Location = New System.Drawing.Point(172, 534)
        Me.Print.SetMultiPagePrintMethod(Me.GroupBox6, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.GroupBox6.Name = "GroupBox6"
        Me.Print.SetPrint(Me.GroupBox6, False)
        Me.Print.SetPrintFont(Me.GroupBox6, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.GroupBox6, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.GroupBox6, CType(resources.GetObject("GroupBox6.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.GroupBox6, "Text")
        Me.GroupBox6.Size = New System.Drawing.Size(493, 258)
        Me.Print.SetStretch(Me.GroupBox6, False)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.Print.SetTrimming(Me.GroupBox6, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.GroupBox6, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'PictureBox2
        '
        Me.Print.SetBackColour(Me.PictureBox2, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.PictureBox2, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.PictureBox2, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.PictureBox2, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.PictureBox2, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.PictureBox2.Location = New System.Drawing.Point(75, 9)
        Me.Print.SetMultiPagePrintMethod(Me.PictureBox2, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.PictureBox2.Name = "PictureBox2"
        Me.Print.SetPrint(Me.PictureBox2, False)
        Me.Print.SetPrintFont(Me.PictureBox2, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.PictureBox2, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.PictureBox2, CType(resources.GetObject("PictureBox2.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.PictureBox2, "Text")
        Me.PictureBox2.Size = New System.Drawing.Size(366, 196)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.PictureBox2, False)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        Me.Print.SetTrimming(Me.PictureBox2, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.PictureBox2, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Print.SetBackColour(Me.Label4, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Label4, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Label4, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Label4, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Label4, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Label4.Location = New System.Drawing.Point(213, 208)
        Me.Print.SetMultiPagePrintMethod(Me.Label4, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Label4.Name = "Label4"
        Me.Print.SetPrint(Me.Label4, False)
        Me.Print.SetPrintFont(Me.Label4, New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Label4, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Label4, CType(resources.GetObject("Label4.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Label4, "Text")
        Me.Label4.Size = New System.Drawing.Size(55, 20)
        Me.Print.SetStretch(Me.Label4, False)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Label6"
        Me.Print.SetTrimming(Me.Label4, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Label4, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Print.SetBackColour(Me.Label5, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Label5, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Label5, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Label5, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Label5, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Label5.Location = New System.Drawing.Point(214, 240)
        Me.Print.SetMultiPagePrintMethod(Me.Label5, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Label5.Name = "Label5"
        Me.Print.SetPrint(Me.Label5, False)
        Me.Print.SetPrintFont(Me.Label5, New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Label5, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Label5, CType(resources.GetObject("Label5.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Label5, "Text")
        Me.Label5.Size = New System.Drawing.Size(42, 15)
        Me.Print.SetStretch(Me.Label5, False)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Notes1"
        Me.Print.SetTrimming(Me.Label5, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Label5, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'GroupBox7
        '
        Me.Print.SetBackColour(Me.GroupBox7, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.GroupBox7, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.GroupBox7.Controls.Add(Me.PictureBox3)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.Print.SetDataOverflowAction(Me.GroupBox7, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.GroupBox7, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.GroupBox7, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.GroupBox7.Location = New System.Drawing.Point(172, 270)
        Me.Print.SetMultiPagePrintMethod(Me.GroupBox7, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.GroupBox7.Name = "GroupBox7"
        Me.Print.SetPrint(Me.GroupBox7, False)
        Me.Print.SetPrintFont(Me.GroupBox7, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.GroupBox7, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.GroupBox7, CType(resources.GetObject("GroupBox7.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.GroupBox7, "Text")
        Me.GroupBox7.Size = New System.Drawing.Size(493, 258)
        Me.Print.SetStretch(Me.GroupBox7, False)
        Me.GroupBox7.TabIndex = 20
        Me.GroupBox7.TabStop = False
        Me.Print.SetTrimming(Me.GroupBox7, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.GroupBox7, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'PictureBox3
        '
        Me.Print.SetBackColour(Me.PictureBox3, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.PictureBox3, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.PictureBox3, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.PictureBox3, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.PictureBox3, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.PictureBox3.Location = New System.Drawing.Point(75, 9)
        Me.Print.SetMultiPagePrintMethod(Me.PictureBox3, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.PictureBox3.Name = "PictureBox3"
        Me.Print.SetPrint(Me.PictureBox3, False)
        Me.Print.SetPrintFont(Me.PictureBox3, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.PictureBox3, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.PictureBox3, CType(resources.GetObject("PictureBox3.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.PictureBox3, "Text")
        Me.PictureBox3.Size = New System.Drawing.Size(366, 196)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.PictureBox3, False)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        Me.Print.SetTrimming(Me.PictureBox3, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.PictureBox3, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Print.SetBackColour(Me.Label6, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Label6, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Label6, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Label6, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Label6, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Label6.Location = New System.Drawing.Point(213, 208)
        Me.Print.SetMultiPagePrintMethod(Me.Label6, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Label6.Name = "Label6"
        Me.Print.SetPrint(Me.Label6, False)
        Me.Print.SetPrintFont(Me.Label6, New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Label6, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Label6, CType(resources.GetObject("Label6.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Label6, "Text")
        Me.Label6.Size = New System.Drawing.Size(55, 20)
        Me.Print.SetStretch(Me.Label6, False)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Label4"
        Me.Print.SetTrimming(Me.Label6, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Label6, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Print.SetBackColour(Me.Label7, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Label7, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Label7, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Label7, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Label7, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Label7.Location = New System.Drawing.Point(214, 240)
        Me.Print.SetMultiPagePrintMethod(Me.Label7, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Label7.Name = "Label7"
        Me.Print.SetPrint(Me.Label7, False)
        Me.Print.SetPrintFont(Me.Label7, New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Label7, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Label7, CType(resources.GetObject("Label7.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Label7, "Text")
        Me.Label7.Size = New System.Drawing.Size(42, 15)
        Me.Print.SetStretch(Me.Label7, False)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Notes1"
        Me.Print.SetTrimming(Me.Label7, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Label7, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'GroupBox8
        '
        Me.Print.SetBackColour(Me.GroupBox8, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.GroupBox8, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.GroupBox8.Controls.Add(Me.PictureBox4)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.Print.SetDataOverflowAction(Me.GroupBox8, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.GroupBox8, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.GroupBox8, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.GroupBox8.Location = New System.Drawing.Point(172, 6)
        Me.Print.SetMultiPagePrintMethod(Me.GroupBox8, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.GroupBox8.Name = "GroupBox8"
        Me.Print.SetPrint(Me.GroupBox8, False)
        Me.Print.SetPrintFont(Me.GroupBox8, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.GroupBox8, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.GroupBox8, CType(resources.GetObject("GroupBox8.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.GroupBox8, "Text")
        Me.GroupBox8.Size = New System.Drawing.Size(493, 258)
        Me.Print.SetStretch(Me.GroupBox8, False)
        Me.GroupBox8.TabIndex = 19
        Me.GroupBox8.TabStop = False
        Me.Print.SetTrimming(Me.GroupBox8, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.GroupBox8, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'PictureBox4
        '
        Me.Print.SetBackColour(Me.PictureBox4, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.PictureBox4, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.PictureBox4, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.PictureBox4, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.PictureBox4, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.PictureBox4.Location = New System.Drawing.Point(75, 9)
        Me.Print.SetMultiPagePrintMethod(Me.PictureBox4, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.PictureBox4.Name = "PictureBox4"
        Me.Print.SetPrint(Me.PictureBox4, False)
        Me.Print.SetPrintFont(Me.PictureBox4, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.PictureBox4, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.PictureBox4, CType(resources.GetObject("PictureBox4.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.PictureBox4, "Text")
        Me.PictureBox4.Size = New System.Drawing.Size(366, 196)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.PictureBox4, False)
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        Me.Print.SetTrimming(Me.PictureBox4, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.PictureBox4, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Print.SetBackColour(Me.Label8, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Label8, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Label8, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Label8, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Label8, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Label8.Location = New System.Drawing.Point(213, 208)
        Me.Print.SetMultiPagePrintMethod(Me.Label8, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Label8.Name = "Label8"
        Me.Print.SetPrint(Me.Label8, False)
        Me.Print.SetPrintFont(Me.Label8, New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Label8, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Label8, CType(resources.GetObject("Label8.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Label8, "Text")
        Me.Label8.Size = New System.Drawing.Size(55, 20)
        Me.Print.SetStretch(Me.Label8, False)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Label2"
        Me.Print.SetTrimming(Me.Label8, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Label8, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Print.SetBackColour(Me.Label9, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Label9, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Label9, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Label9, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Label9, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Label9.Location = New System.Drawing.Point(214, 240)
        Me.Print.SetMultiPagePrintMethod(Me.Label9, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Label9.Name = "Label9"
        Me.Print.SetPrint(Me.Label9, False)
        Me.Print.SetPrintFont(Me.Label9, New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Label9, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Label9, CType(resources.GetObject("Label9.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Label9, "Text")
        Me.Label9.Size = New System.Drawing.Size(42, 15)
        Me.Print.SetStretch(Me.Label9, False)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Notes1"
        Me.Print.SetTrimming(Me.Label9, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Label9, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Print.SetBackColour(Me.Label10, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Label10, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Label10, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Label10, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Label10, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Label10.Location = New System.Drawing.Point(437, 1008)
        Me.Print.SetMultiPagePrintMethod(Me.Label10, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Label10.Name = "Label10"
        Me.Print.SetPrint(Me.Label10, False)
        Me.Print.SetPrintFont(Me.Label10, New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Label10, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Label10, CType(resources.GetObject("Label10.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Label10, "Text")
        Me.Label10.Size = New System.Drawing.Size(42, 15)
        Me.Print.SetStretch(Me.Label10, False)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Notes1"
        Me.Print.SetTrimming(Me.Label10, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Label10, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Print.SetBackColour(Me.Label11, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Label11, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Label11, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Label11.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Label11, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Label11, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Label11.Location = New System.Drawing.Point(436, 979)
        Me.Print.SetMultiPagePrintMethod(Me.Label11, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Label11.Name = "Label11"
        Me.Print.SetPrint(Me.Label11, False)
        Me.Print.SetPrintFont(Me.Label11, New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Label11, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Label11, CType(resources.GetObject("Label11.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Label11, "Text")
        Me.Label11.Size = New System.Drawing.Size(55, 20)
        Me.Print.SetStretch(Me.Label11, False)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Label7"
        Me.Print.SetTrimming(Me.Label11, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Label11, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1grp1
        '
        Me.Print.SetBackColour(Me.P1grp1, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1grp1, New System.Drawing.Rectangle(7, 41, 381, 158))
        Me.P1grp1.Controls.Add(Me.P1Picture1)
        Me.P1grp1.Controls.Add(Me.P1Notes1)
        Me.P1grp1.Controls.Add(Me.P1Name1)
        Me.Print.SetDataOverflowAction(Me.P1grp1, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1grp1, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1grp1, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1grp1.Location = New System.Drawing.Point(7, 41)
        Me.Print.SetMultiPagePrintMethod(Me.P1grp1, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1grp1.Name = "P1grp1"
        Me.Print.SetPrint(Me.P1grp1, True)
        Me.Print.SetPrintFont(Me.P1grp1, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1grp1, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintAsImage)
        Me.Print.SetPrintOnPages(Me.P1grp1, CType(resources.GetObject("P1grp1.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1grp1, "Text")
        Me.P1grp1.Size = New System.Drawing.Size(381, 158)
        Me.Print.SetStretch(Me.P1grp1, False)
        Me.P1grp1.TabIndex = 11
        Me.P1grp1.TabStop = False
        Me.Print.SetTrimming(Me.P1grp1, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1grp1, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Picture1
        '
        Me.Print.SetBackColour(Me.P1Picture1, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Picture1, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Picture1, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1Picture1, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Picture1, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Picture1.Location = New System.Drawing.Point(111, 15)
        Me.Print.SetMultiPagePrintMethod(Me.P1Picture1, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Picture1.Name = "P1Picture1"
        Me.Print.SetPrint(Me.P1Picture1, False)
        Me.Print.SetPrintFont(Me.P1Picture1, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Picture1, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Picture1, CType(resources.GetObject("P1Picture1.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Picture1, "Text")
        Me.P1Picture1.Size = New System.Drawing.Size(130, 94)
        Me.P1Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.P1Picture1, False)
        Me.P1Picture1.TabIndex = 0
        Me.P1Picture1.TabStop = False
        Me.Print.SetTrimming(Me.P1Picture1, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Picture1, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Notes1
        '
        Me.P1Notes1.AutoSize = True
        Me.Print.SetBackColour(Me.P1Notes1, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Notes1, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Notes1, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Notes1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Notes1, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Notes1, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Notes1.Location = New System.Drawing.Point(21, 137)
        Me.Print.SetMultiPagePrintMethod(Me.P1Notes1, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Notes1.Name = "P1Notes1"
        Me.Print.SetPrint(Me.P1Notes1, False)
        Me.Print.SetPrintFont(Me.P1Notes1, New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Notes1, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Notes1, CType(resources.GetObject("P1Notes1.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Notes1, "Text")
        Me.P1Notes1.Size = New System.Drawing.Size(55, 18)
        Me.Print.SetStretch(Me.P1Notes1, False)
        Me.P1Notes1.TabIndex = 2
        Me.P1Notes1.Text = "Label13"
        Me.Print.SetTrimming(Me.P1Notes1, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Notes1, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Name1
        '
        Me.P1Name1.AutoSize = True
        Me.Print.SetBackColour(Me.P1Name1, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Name1, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Name1, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Name1.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Name1, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Name1, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Name1.Location = New System.Drawing.Point(6, 112)
        Me.Print.SetMultiPagePrintMethod(Me.P1Name1, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Name1.Name = "P1Name1"
        Me.Print.SetPrint(Me.P1Name1, False)
        Me.Print.SetPrintFont(Me.P1Name1, New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Name1, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Name1, CType(resources.GetObject("P1Name1.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Name1, "Text")
        Me.P1Name1.Size = New System.Drawing.Size(84, 27)
        Me.Print.SetStretch(Me.P1Name1, False)
        Me.P1Name1.TabIndex = 1
        Me.P1Name1.Text = "Label12"
        Me.P1Name1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Print.SetTrimming(Me.P1Name1, System.Drawing.StringTrimming.None)
        Me.P1Name1.UseMnemonic = False
        Me.Print.SetVerticalAlignment(Me.P1Name1, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1grp6
        '
        Me.Print.SetBackColour(Me.P1grp6, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1grp6, New System.Drawing.Rectangle(457, 41, 381, 158))
        Me.P1grp6.Controls.Add(Me.P1Picture6)
        Me.P1grp6.Controls.Add(Me.P1Notes6)
        Me.P1grp6.Controls.Add(Me.P1Name6)
        Me.Print.SetDataOverflowAction(Me.P1grp6, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1grp6, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1grp6, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1grp6.Location = New System.Drawing.Point(457, 41)
        Me.Print.SetMultiPagePrintMethod(Me.P1grp6, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1grp6.Name = "P1grp6"
        Me.Print.SetPrint(Me.P1grp6, True)
        Me.Print.SetPrintFont(Me.P1grp6, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1grp6, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintAsImage)
        Me.Print.SetPrintOnPages(Me.P1grp6, CType(resources.GetObject("P1grp6.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1grp6, "Text")
        Me.P1grp6.Size = New System.Drawing.Size(381, 158)
        Me.Print.SetStretch(Me.P1grp6, False)
        Me.P1grp6.TabIndex = 17
        Me.P1grp6.TabStop = False
        Me.Print.SetTrimming(Me.P1grp6, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1grp6, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Picture6
        '
        Me.Print.SetBackColour(Me.P1Picture6, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Picture6, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Picture6, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1Picture6, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Picture6, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Picture6.Location = New System.Drawing.Point(111, 15)
        Me.Print.SetMultiPagePrintMethod(Me.P1Picture6, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Picture6.Name = "P1Picture6"
        Me.Print.SetPrint(Me.P1Picture6, False)
        Me.Print.SetPrintFont(Me.P1Picture6, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Picture6, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Picture6, CType(resources.GetObject("P1Picture6.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Picture6, "Text")
        Me.P1Picture6.Size = New System.Drawing.Size(130, 94)
        Me.P1Picture6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.P1Picture6, False)
        Me.P1Picture6.TabIndex = 0
        Me.P1Picture6.TabStop = False
        Me.Print.SetTrimming(Me.P1Picture6, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Picture6, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Notes6
        '
        Me.P1Notes6.AutoSize = True
        Me.Print.SetBackColour(Me.P1Notes6, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Notes6, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Notes6, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Notes6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Notes6, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Notes6, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Notes6.Location = New System.Drawing.Point(21, 137)
        Me.Print.SetMultiPagePrintMethod(Me.P1Notes6, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Notes6.Name = "P1Notes6"
        Me.Print.SetPrint(Me.P1Notes6, False)
        Me.Print.SetPrintFont(Me.P1Notes6, New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Notes6, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Notes6, CType(resources.GetObject("P1Notes6.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Notes6, "Text")
        Me.P1Notes6.Size = New System.Drawing.Size(55, 18)
        Me.Print.SetStretch(Me.P1Notes6, False)
        Me.P1Notes6.TabIndex = 2
        Me.P1Notes6.Text = "Label13"
        Me.Print.SetTrimming(Me.P1Notes6, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Notes6, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Name6
        '
        Me.P1Name6.AutoSize = True
        Me.Print.SetBackColour(Me.P1Name6, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Name6, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Name6, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Name6.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Name6, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Name6, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Name6.Location = New System.Drawing.Point(6, 112)
        Me.Print.SetMultiPagePrintMethod(Me.P1Name6, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Name6.Name = "P1Name6"
        Me.Print.SetPrint(Me.P1Name6, False)
        Me.Print.SetPrintFont(Me.P1Name6, New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Name6, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Name6, CType(resources.GetObject("P1Name6.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Name6, "Text")
        Me.P1Name6.Size = New System.Drawing.Size(84, 27)
        Me.Print.SetStretch(Me.P1Name6, False)
        Me.P1Name6.TabIndex = 1
        Me.P1Name6.Text = "Label12"
        Me.P1Name6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Print.SetTrimming(Me.P1Name6, System.Drawing.StringTrimming.None)
        Me.P1Name6.UseMnemonic = False
        Me.Print.SetVerticalAlignment(Me.P1Name6, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1grp7
        '
        Me.Print.SetBackColour(Me.P1grp7, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1grp7, New System.Drawing.Rectangle(457, 215, 381, 158))
        Me.P1grp7.Controls.Add(Me.P1Picture7)
        Me.P1grp7.Controls.Add(Me.P1Notes7)
        Me.P1grp7.Controls.Add(Me.P1Name7)
        Me.Print.SetDataOverflowAction(Me.P1grp7, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1grp7, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1grp7, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1grp7.Location = New System.Drawing.Point(457, 215)
        Me.Print.SetMultiPagePrintMethod(Me.P1grp7, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1grp7.Name = "P1grp7"
        Me.Print.SetPrint(Me.P1grp7, True)
        Me.Print.SetPrintFont(Me.P1grp7, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1grp7, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintAsImage)
        Me.Print.SetPrintOnPages(Me.P1grp7, CType(resources.GetObject("P1grp7.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1grp7, "Text")
        Me.P1grp7.Size = New System.Drawing.Size(381, 158)
        Me.Print.SetStretch(Me.P1grp7, False)
        Me.P1grp7.TabIndex = 19
        Me.P1grp7.TabStop = False
        Me.Print.SetTrimming(Me.P1grp7, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1grp7, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Picture7
        '
        Me.Print.SetBackColour(Me.P1Picture7, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Picture7, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Picture7, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1Picture7, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Picture7, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Picture7.Location = New System.Drawing.Point(111, 15)
        Me.Print.SetMultiPagePrintMethod(Me.P1Picture7, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Picture7.Name = "P1Picture7"
        Me.Print.SetPrint(Me.P1Picture7, False)
        Me.Print.SetPrintFont(Me.P1Picture7, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Picture7, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Picture7, CType(resources.GetObject("P1Picture7.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Picture7, "Text")
        Me.P1Picture7.Size = New System.Drawing.Size(130, 94)
        Me.P1Picture7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.P1Picture7, False)
        Me.P1Picture7.TabIndex = 0
        Me.P1Picture7.TabStop = False
        Me.Print.SetTrimming(Me.P1Picture7, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Picture7, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Notes7
        '
        Me.P1Notes7.AutoSize = True
        Me.Print.SetBackColour(Me.P1Notes7, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Notes7, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Notes7, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Notes7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Notes7, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Notes7, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Notes7.Location = New System.Drawing.Point(21, 137)
        Me.Print.SetMultiPagePrintMethod(Me.P1Notes7, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Notes7.Name = "P1Notes7"
        Me.Print.SetPrint(Me.P1Notes7, False)
        Me.Print.SetPrintFont(Me.P1Notes7, New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Notes7, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Notes7, CType(resources.GetObject("P1Notes7.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Notes7, "Text")
        Me.P1Notes7.Size = New System.Drawing.Size(55, 18)
        Me.Print.SetStretch(Me.P1Notes7, False)
        Me.P1Notes7.TabIndex = 2
        Me.P1Notes7.Text = "Label13"
        Me.Print.SetTrimming(Me.P1Notes7, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Notes7, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Name7
        '
        Me.P1Name7.AutoSize = True
        Me.Print.SetBackColour(Me.P1Name7, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Name7, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Name7, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Name7.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Name7, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Name7, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Name7.Location = New System.Drawing.Point(6, 112)
        Me.Print.SetMultiPagePrintMethod(Me.P1Name7, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Name7.Name = "P1Name7"
        Me.Print.SetPrint(Me.P1Name7, False)
        Me.Print.SetPrintFont(Me.P1Name7, New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Name7, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Name7, CType(resources.GetObject("P1Name7.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Name7, "Text")
        Me.P1Name7.Size = New System.Drawing.Size(84, 27)
        Me.Print.SetStretch(Me.P1Name7, False)
        Me.P1Name7.TabIndex = 1
        Me.P1Name7.Text = "Label12"
        Me.P1Name7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Print.SetTrimming(Me.P1Name7, System.Drawing.StringTrimming.None)
        Me.P1Name7.UseMnemonic = False
        Me.Print.SetVerticalAlignment(Me.P1Name7, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1grp2
        '
        Me.Print.SetBackColour(Me.P1grp2, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1grp2, New System.Drawing.Rectangle(7, 215, 381, 158))
        Me.P1grp2.Controls.Add(Me.P1Picture2)
        Me.P1grp2.Controls.Add(Me.P1Notes2)
        Me.P1grp2.Controls.Add(Me.P1Name2)
        Me.Print.SetDataOverflowAction(Me.P1grp2, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1grp2, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1grp2, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1grp2.Location = New System.Drawing.Point(7, 215)
        Me.Print.SetMultiPagePrintMethod(Me.P1grp2, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1grp2.Name = "P1grp2"
        Me.Print.SetPrint(Me.P1grp2, True)
        Me.Print.SetPrintFont(Me.P1grp2, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1grp2, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintAsImage)
        Me.Print.SetPrintOnPages(Me.P1grp2, CType(resources.GetObject("P1grp2.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1grp2, "Text")
        Me.P1grp2.Size = New System.Drawing.Size(381, 158)
        Me.Print.SetStretch(Me.P1grp2, False)
        Me.P1grp2.TabIndex = 18
        Me.P1grp2.TabStop = False
        Me.Print.SetTrimming(Me.P1grp2, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1grp2, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Picture2
        '
        Me.Print.SetBackColour(Me.P1Picture2, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Picture2, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Picture2, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1Picture2, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Picture2, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Picture2.Location = New System.Drawing.Point(111, 15)
        Me.Print.SetMultiPagePrintMethod(Me.P1Picture2, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Picture2.Name = "P1Picture2"
        Me.Print.SetPrint(Me.P1Picture2, False)
        Me.Print.SetPrintFont(Me.P1Picture2, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Picture2, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Picture2, CType(resources.GetObject("P1Picture2.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Picture2, "Text")
        Me.P1Picture2.Size = New System.Drawing.Size(130, 94)
        Me.P1Picture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.P1Picture2, False)
        Me.P1Picture2.TabIndex = 0
        Me.P1Picture2.TabStop = False
        Me.Print.SetTrimming(Me.P1Picture2, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Picture2, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Notes2
        '
        Me.P1Notes2.AutoSize = True
        Me.Print.SetBackColour(Me.P1Notes2, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Notes2, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Notes2, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Notes2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Notes2, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Notes2, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Notes2.Location = New System.Drawing.Point(21, 137)
        Me.Print.SetMultiPagePrintMethod(Me.P1Notes2, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Notes2.Name = "P1Notes2"
        Me.Print.SetPrint(Me.P1Notes2, False)
        Me.Print.SetPrintFont(Me.P1Notes2, New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Notes2, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Notes2, CType(resources.GetObject("P1Notes2.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Notes2, "Text")
        Me.P1Notes2.Size = New System.Drawing.Size(55, 18)
        Me.Print.SetStretch(Me.P1Notes2, False)
        Me.P1Notes2.TabIndex = 2
        Me.P1Notes2.Text = "Label13"
        Me.Print.SetTrimming(Me.P1Notes2, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Notes2, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Name2
        '
        Me.P1Name2.AutoSize = True
        Me.Print.SetBackColour(Me.P1Name2, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Name2, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Name2, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Name2.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Name2, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Name2, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Name2.Location = New System.Drawing.Point(6, 112)
        Me.Print.SetMultiPagePrintMethod(Me.P1Name2, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Name2.Name = "P1Name2"
        Me.Print.SetPrint(Me.P1Name2, False)
        Me.Print.SetPrintFont(Me.P1Name2, New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Name2, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Name2, CType(resources.GetObject("P1Name2.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Name2, "Text")
        Me.P1Name2.Size = New System.Drawing.Size(84, 27)
        Me.Print.SetStretch(Me.P1Name2, False)
        Me.P1Name2.TabIndex = 1
        Me.P1Name2.Text = "Label12"
        Me.P1Name2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Print.SetTrimming(Me.P1Name2, System.Drawing.StringTrimming.None)
        Me.P1Name2.UseMnemonic = False
        Me.Print.SetVerticalAlignment(Me.P1Name2, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1grp8
        '
        Me.Print.SetBackColour(Me.P1grp8, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1grp8, New System.Drawing.Rectangle(457, 379, 381, 158))
        Me.P1grp8.Controls.Add(Me.P1Picture8)
        Me.P1grp8.Controls.Add(Me.P1Notes8)
        Me.P1grp8.Controls.Add(Me.P1Name8)
        Me.Print.SetDataOverflowAction(Me.P1grp8, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1grp8, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1grp8, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1grp8.Location = New System.Drawing.Point(457, 379)
        Me.Print.SetMultiPagePrintMethod(Me.P1grp8, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1grp8.Name = "P1grp8"
        Me.Print.SetPrint(Me.P1grp8, True)
        Me.Print.SetPrintFont(Me.P1grp8, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1grp8, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintAsImage)
        Me.Print.SetPrintOnPages(Me.P1grp8, CType(resources.GetObject("P1grp8.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1grp8, "Text")
        Me.P1grp8.Size = New System.Drawing.Size(381, 158)
        Me.Print.SetStretch(Me.P1grp8, False)
        Me.P1grp8.TabIndex = 21
        Me.P1grp8.TabStop = False
        Me.Print.SetTrimming(Me.P1grp8, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1grp8, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Picture8
        '
        Me.Print.SetBackColour(Me.P1Picture8, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Picture8, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Picture8, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1Picture8, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Picture8, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Picture8.Location = New System.Drawing.Point(111, 15)
        Me.Print.SetMultiPagePrintMethod(Me.P1Picture8, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Picture8.Name = "P1Picture8"
        Me.Print.SetPrint(Me.P1Picture8, False)
        Me.Print.SetPrintFont(Me.P1Picture8, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Picture8, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Picture8, CType(resources.GetObject("P1Picture8.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Picture8, "Text")
        Me.P1Picture8.Size = New System.Drawing.Size(130, 94)
        Me.P1Picture8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.P1Picture8, False)
        Me.P1Picture8.TabIndex = 0
        Me.P1Picture8.TabStop = False
        Me.Print.SetTrimming(Me.P1Picture8, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Picture8, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Notes8
        '
        Me.P1Notes8.AutoSize = True
        Me.Print.SetBackColour(Me.P1Notes8, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Notes8, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Notes8, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Notes8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Notes8, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Notes8, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Notes8.Location = New System.Drawing.Point(21, 137)
        Me.Print.SetMultiPagePrintMethod(Me.P1Notes8, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Notes8.Name = "P1Notes8"
        Me.Print.SetPrint(Me.P1Notes8, False)
        Me.Print.SetPrintFont(Me.P1Notes8, New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Notes8, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Notes8, CType(resources.GetObject("P1Notes8.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Notes8, "Text")
        Me.P1Notes8.Size = New System.Drawing.Size(55, 18)
        Me.Print.SetStretch(Me.P1Notes8, False)
        Me.P1Notes8.TabIndex = 2
        Me.P1Notes8.Text = "Label13"
        Me.Print.SetTrimming(Me.P1Notes8, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Notes8, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Name8
        '
        Me.P1Name8.AutoSize = True
        Me.Print.SetBackColour(Me.P1Name8, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Name8, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Name8, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Name8.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Name8, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Name8, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Name8.Location = New System.Drawing.Point(6, 112)
        Me.Print.SetMultiPagePrintMethod(Me.P1Name8, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Name8.Name = "P1Name8"
        Me.Print.SetPrint(Me.P1Name8, False)
        Me.Print.SetPrintFont(Me.P1Name8, New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Name8, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Name8, CType(resources.GetObject("P1Name8.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Name8, "Text")
        Me.P1Name8.Size = New System.Drawing.Size(84, 27)
        Me.Print.SetStretch(Me.P1Name8, False)
        Me.P1Name8.TabIndex = 1
        Me.P1Name8.Text = "Label12"
        Me.P1Name8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Print.SetTrimming(Me.P1Name8, System.Drawing.StringTrimming.None)
        Me.P1Name8.UseMnemonic = False
        Me.Print.SetVerticalAlignment(Me.P1Name8, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1grp3
        '
        Me.Print.SetBackColour(Me.P1grp3, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1grp3, New System.Drawing.Rectangle(7, 379, 381, 158))
        Me.P1grp3.Controls.Add(Me.P1Picture3)
        Me.P1grp3.Controls.Add(Me.P1Notes3)
        Me.P1grp3.Controls.Add(Me.P1Name3)
        Me.Print.SetDataOverflowAction(Me.P1grp3, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1grp3, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1grp3, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1grp3.Location = New System.Drawing.Point(7, 379)
        Me.Print.SetMultiPagePrintMethod(Me.P1grp3, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1grp3.Name = "P1grp3"
        Me.Print.SetPrint(Me.P1grp3, True)
        Me.Print.SetPrintFont(Me.P1grp3, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1grp3, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintAsImage)
        Me.Print.SetPrintOnPages(Me.P1grp3, CType(resources.GetObject("P1grp3.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1grp3, "Text")
        Me.P1grp3.Size = New System.Drawing.Size(381, 158)
        Me.Print.SetStretch(Me.P1grp3, False)
        Me.P1grp3.TabIndex = 20
        Me.P1grp3.TabStop = False
        Me.Print.SetTrimming(Me.P1grp3, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1grp3, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Picture3
        '
        Me.Print.SetBackColour(Me.P1Picture3, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Picture3, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Picture3, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1Picture3, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Picture3, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Picture3.Location = New System.Drawing.Point(111, 15)
        Me.Print.SetMultiPagePrintMethod(Me.P1Picture3, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Picture3.Name = "P1Picture3"
        Me.Print.SetPrint(Me.P1Picture3, False)
        Me.Print.SetPrintFont(Me.P1Picture3, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Picture3, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Picture3, CType(resources.GetObject("P1Picture3.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Picture3, "Text")
        Me.P1Picture3.Size = New System.Drawing.Size(130, 94)
        Me.P1Picture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.P1Picture3, False)
        Me.P1Picture3.TabIndex = 0
        Me.P1Picture3.TabStop = False
        Me.Print.SetTrimming(Me.P1Picture3, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Picture3, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Notes3
        '
        Me.P1Notes3.AutoSize = True
        Me.Print.SetBackColour(Me.P1Notes3, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Notes3, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Notes3, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Notes3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Notes3, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Notes3, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Notes3.Location = New System.Drawing.Point(21, 137)
        Me.Print.SetMultiPagePrintMethod(Me.P1Notes3, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Notes3.Name = "P1Notes3"
        Me.Print.SetPrint(Me.P1Notes3, False)
        Me.Print.SetPrintFont(Me.P1Notes3, New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Notes3, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Notes3, CType(resources.GetObject("P1Notes3.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Notes3, "Text")
        Me.P1Notes3.Size = New System.Drawing.Size(55, 18)
        Me.Print.SetStretch(Me.P1Notes3, False)
        Me.P1Notes3.TabIndex = 2
        Me.P1Notes3.Text = "Label13"
        Me.Print.SetTrimming(Me.P1Notes3, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Notes3, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Name3
        '
        Me.P1Name3.AutoSize = True
        Me.Print.SetBackColour(Me.P1Name3, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Name3, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Name3, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Name3.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Name3, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Name3, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Name3.Location = New System.Drawing.Point(6, 112)
        Me.Print.SetMultiPagePrintMethod(Me.P1Name3, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Name3.Name = "P1Name3"
        Me.Print.SetPrint(Me.P1Name3, False)
        Me.Print.SetPrintFont(Me.P1Name3, New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Name3, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Name3, CType(resources.GetObject("P1Name3.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Name3, "Text")
        Me.P1Name3.Size = New System.Drawing.Size(84, 27)
        Me.Print.SetStretch(Me.P1Name3, False)
        Me.P1Name3.TabIndex = 1
        Me.P1Name3.Text = "Label12"
        Me.P1Name3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Print.SetTrimming(Me.P1Name3, System.Drawing.StringTrimming.None)
        Me.P1Name3.UseMnemonic = False
        Me.Print.SetVerticalAlignment(Me.P1Name3, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1grp9
        '
        Me.Print.SetBackColour(Me.P1grp9, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1grp9, New System.Drawing.Rectangle(457, 543, 381, 158))
        Me.P1grp9.Controls.Add(Me.P1Picture9)
        Me.P1grp9.Controls.Add(Me.P1Notes9)
        Me.P1grp9.Controls.Add(Me.P1Name9)
        Me.Print.SetDataOverflowAction(Me.P1grp9, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1grp9, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1grp9, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1grp9.Location = New System.Drawing.Point(457, 543)
        Me.Print.SetMultiPagePrintMethod(Me.P1grp9, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1grp9.Name = "P1grp9"
        Me.Print.SetPrint(Me.P1grp9, True)
        Me.Print.SetPrintFont(Me.P1grp9, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1grp9, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintAsImage)
        Me.Print.SetPrintOnPages(Me.P1grp9, CType(resources.GetObject("P1grp9.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1grp9, "Text")
        Me.P1grp9.Size = New System.Drawing.Size(381, 158)
        Me.Print.SetStretch(Me.P1grp9, False)
        Me.P1grp9.TabIndex = 23
        Me.P1grp9.TabStop = False
        Me.Print.SetTrimming(Me.P1grp9, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1grp9, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Picture9
        '
        Me.Print.SetBackColour(Me.P1Picture9, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Picture9, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Picture9, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1Picture9, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Picture9, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Picture9.Location = New System.Drawing.Point(111, 15)
        Me.Print.SetMultiPagePrintMethod(Me.P1Picture9, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Picture9.Name = "P1Picture9"
        Me.Print.SetPrint(Me.P1Picture9, False)
        Me.Print.SetPrintFont(Me.P1Picture9, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Picture9, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Picture9, CType(resources.GetObject("P1Picture9.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Picture9, "Text")
        Me.P1Picture9.Size = New System.Drawing.Size(130, 94)
        Me.P1Picture9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.P1Picture9, False)
        Me.P1Picture9.TabIndex = 0
        Me.P1Picture9.TabStop = False
        Me.Print.SetTrimming(Me.P1Picture9, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Picture9, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Notes9
        '
        Me.P1Notes9.AutoSize = True
        Me.Print.SetBackColour(Me.P1Notes9, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Notes9, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Notes9, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Notes9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Notes9, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Notes9, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Notes9.Location = New System.Drawing.Point(21, 137)
        Me.Print.SetMultiPagePrintMethod(Me.P1Notes9, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Notes9.Name = "P1Notes9"
        Me.Print.SetPrint(Me.P1Notes9, False)
        Me.Print.SetPrintFont(Me.P1Notes9, New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Notes9, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Notes9, CType(resources.GetObject("P1Notes9.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Notes9, "Text")
        Me.P1Notes9.Size = New System.Drawing.Size(55, 18)
        Me.Print.SetStretch(Me.P1Notes9, False)
        Me.P1Notes9.TabIndex = 2
        Me.P1Notes9.Text = "Label13"
        Me.Print.SetTrimming(Me.P1Notes9, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Notes9, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Name9
        '
        Me.P1Name9.AutoSize = True
        Me.Print.SetBackColour(Me.P1Name9, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Name9, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Name9, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Name9.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Name9, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Name9, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Name9.Location = New System.Drawing.Point(6, 112)
        Me.Print.SetMultiPagePrintMethod(Me.P1Name9, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Name9.Name = "P1Name9"
        Me.Print.SetPrint(Me.P1Name9, False)
        Me.Print.SetPrintFont(Me.P1Name9, New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Name9, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Name9, CType(resources.GetObject("P1Name9.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Name9, "Text")
        Me.P1Name9.Size = New System.Drawing.Size(84, 27)
        Me.Print.SetStretch(Me.P1Name9, False)
        Me.P1Name9.TabIndex = 1
        Me.P1Name9.Text = "Label12"
        Me.P1Name9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Print.SetTrimming(Me.P1Name9, System.Drawing.StringTrimming.None)
        Me.P1Name9.UseMnemonic = False
        Me.Print.SetVerticalAlignment(Me.P1Name9, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1grp4
        '
        Me.Print.SetBackColour(Me.P1grp4, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1grp4, New System.Drawing.Rectangle(7, 543, 381, 158))
        Me.P1grp4.Controls.Add(Me.P1Picture4)
        Me.P1grp4.Controls.Add(Me.P1Notes4)
        Me.P1grp4.Controls.Add(Me.P1Name4)
        Me.Print.SetDataOverflowAction(Me.P1grp4, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1grp4, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1grp4, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1grp4.Location = New System.Drawing.Point(7, 543)
        Me.Print.SetMultiPagePrintMethod(Me.P1grp4, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1grp4.Name = "P1grp4"
        Me.Print.SetPrint(Me.P1grp4, True)
        Me.Print.SetPrintFont(Me.P1grp4, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1grp4, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintAsImage)
        Me.Print.SetPrintOnPages(Me.P1grp4, CType(resources.GetObject("P1grp4.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1grp4, "Text")
        Me.P1grp4.Size = New System.Drawing.Size(381, 158)
        Me.Print.SetStretch(Me.P1grp4, False)
        Me.P1grp4.TabIndex = 22
        Me.P1grp4.TabStop = False
        Me.Print.SetTrimming(Me.P1grp4, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1grp4, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Picture4
        '
        Me.Print.SetBackColour(Me.P1Picture4, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Picture4, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Picture4, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1Picture4, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Picture4, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Picture4.Location = New System.Drawing.Point(111, 15)
        Me.Print.SetMultiPagePrintMethod(Me.P1Picture4, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Picture4.Name = "P1Picture4"
        Me.Print.SetPrint(Me.P1Picture4, False)
        Me.Print.SetPrintFont(Me.P1Picture4, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Picture4, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Picture4, CType(resources.GetObject("P1Picture4.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Picture4, "Text")
        Me.P1Picture4.Size = New System.Drawing.Size(130, 94)
        Me.P1Picture4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.P1Picture4, False)
        Me.P1Picture4.TabIndex = 0
        Me.P1Picture4.TabStop = False
        Me.Print.SetTrimming(Me.P1Picture4, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Picture4, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Notes4
        '
        Me.P1Notes4.AutoSize = True
        Me.Print.SetBackColour(Me.P1Notes4, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Notes4, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Notes4, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Notes4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Notes4, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Notes4, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Notes4.Location = New System.Drawing.Point(21, 137)
        Me.Print.SetMultiPagePrintMethod(Me.P1Notes4, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Notes4.Name = "P1Notes4"
        Me.Print.SetPrint(Me.P1Notes4, False)
        Me.Print.SetPrintFont(Me.P1Notes4, New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Notes4, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Notes4, CType(resources.GetObject("P1Notes4.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Notes4, "Text")
        Me.P1Notes4.Size = New System.Drawing.Size(55, 18)
        Me.Print.SetStretch(Me.P1Notes4, False)
        Me.P1Notes4.TabIndex = 2
        Me.P1Notes4.Text = "Label13"
        Me.Print.SetTrimming(Me.P1Notes4, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Notes4, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Name4
        '
        Me.P1Name4.AutoSize = True
        Me.Print.SetBackColour(Me.P1Name4, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Name4, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Name4, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Name4.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Name4, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Name4, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Name4.Location = New System.Drawing.Point(6, 112)
        Me.Print.SetMultiPagePrintMethod(Me.P1Name4, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Name4.Name = "P1Name4"
        Me.Print.SetPrint(Me.P1Name4, False)
        Me.Print.SetPrintFont(Me.P1Name4, New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Name4, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Name4, CType(resources.GetObject("P1Name4.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Name4, "Text")
        Me.P1Name4.Size = New System.Drawing.Size(84, 27)
        Me.Print.SetStretch(Me.P1Name4, False)
        Me.P1Name4.TabIndex = 1
        Me.P1Name4.Text = "Label12"
        Me.P1Name4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Print.SetTrimming(Me.P1Name4, System.Drawing.StringTrimming.None)
        Me.P1Name4.UseMnemonic = False
        Me.Print.SetVerticalAlignment(Me.P1Name4, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1grp10
        '
        Me.Print.SetBackColour(Me.P1grp10, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1grp10, New System.Drawing.Rectangle(457, 707, 381, 158))
        Me.P1grp10.Controls.Add(Me.P1Picture10)
        Me.P1grp10.Controls.Add(Me.P1Notes10)
        Me.P1grp10.Controls.Add(Me.P1Name10)
        Me.Print.SetDataOverflowAction(Me.P1grp10, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1grp10, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1grp10, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1grp10.Location = New System.Drawing.Point(457, 707)
        Me.Print.SetMultiPagePrintMethod(Me.P1grp10, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1grp10.Name = "P1grp10"
        Me.Print.SetPrint(Me.P1grp10, True)
        Me.Print.SetPrintFont(Me.P1grp10, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1grp10, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintAsImage)
        Me.Print.SetPrintOnPages(Me.P1grp10, CType(resources.GetObject("P1grp10.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1grp10, "Text")
        Me.P1grp10.Size = New System.Drawing.Size(381, 158)
        Me.Print.SetStretch(Me.P1grp10, False)
        Me.P1grp10.TabIndex = 25
        Me.P1grp10.TabStop = False
        Me.Print.SetTrimming(Me.P1grp10, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1grp10, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Picture10
        '
        Me.Print.SetBackColour(Me.P1Picture10, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Picture10, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Picture10, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1Picture10, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Picture10, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Picture10.Location = New System.Drawing.Point(111, 15)
        Me.Print.SetMultiPagePrintMethod(Me.P1Picture10, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Picture10.Name = "P1Picture10"
        Me.Print.SetPrint(Me.P1Picture10, False)
        Me.Print.SetPrintFont(Me.P1Picture10, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Picture10, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Picture10, CType(resources.GetObject("P1Picture10.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Picture10, "Text")
        Me.P1Picture10.Size = New System.Drawing.Size(130, 94)
        Me.P1Picture10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.P1Picture10, False)
        Me.P1Picture10.TabIndex = 0
        Me.P1Picture10.TabStop = False
        Me.Print.SetTrimming(Me.P1Picture10, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Picture10, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Notes10
        '
        Me.P1Notes10.AutoSize = True
        Me.Print.SetBackColour(Me.P1Notes10, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Notes10, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Notes10, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Notes10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Notes10, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Notes10, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Notes10.Location = New System.Drawing.Point(21, 137)
        Me.Print.SetMultiPagePrintMethod(Me.P1Notes10, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Notes10.Name = "P1Notes10"
        Me.Print.SetPrint(Me.P1Notes10, False)
        Me.Print.SetPrintFont(Me.P1Notes10, New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Notes10, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Notes10, CType(resources.GetObject("P1Notes10.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Notes10, "Text")
        Me.P1Notes10.Size = New System.Drawing.Size(55, 18)
        Me.Print.SetStretch(Me.P1Notes10, False)
        Me.P1Notes10.TabIndex = 2
        Me.P1Notes10.Text = "Label13"
        Me.Print.SetTrimming(Me.P1Notes10, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Notes10, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Name10
        '
        Me.P1Name10.AutoSize = True
        Me.Print.SetBackColour(Me.P1Name10, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Name10, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Name10, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Name10.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Name10, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Name10, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Name10.Location = New System.Drawing.Point(6, 112)
        Me.Print.SetMultiPagePrintMethod(Me.P1Name10, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Name10.Name = "P1Name10"
        Me.Print.SetPrint(Me.P1Name10, False)
        Me.Print.SetPrintFont(Me.P1Name10, New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Name10, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Name10, CType(resources.GetObject("P1Name10.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Name10, "Text")
        Me.P1Name10.Size = New System.Drawing.Size(84, 27)
        Me.Print.SetStretch(Me.P1Name10, False)
        Me.P1Name10.TabIndex = 1
        Me.P1Name10.Text = "Label12"
        Me.P1Name10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Print.SetTrimming(Me.P1Name10, System.Drawing.StringTrimming.None)
        Me.P1Name10.UseMnemonic = False
        Me.Print.SetVerticalAlignment(Me.P1Name10, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1grp5
        '
        Me.Print.SetBackColour(Me.P1grp5, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1grp5, New System.Drawing.Rectangle(7, 707, 381, 158))
        Me.P1grp5.Controls.Add(Me.P1Picture5)
        Me.P1grp5.Controls.Add(Me.P1Notes5)
        Me.P1grp5.Controls.Add(Me.P1Name5)
        Me.Print.SetDataOverflowAction(Me.P1grp5, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1grp5, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1grp5, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1grp5.Location = New System.Drawing.Point(7, 707)
        Me.Print.SetMultiPagePrintMethod(Me.P1grp5, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1grp5.Name = "P1grp5"
        Me.Print.SetPrint(Me.P1grp5, True)
        Me.Print.SetPrintFont(Me.P1grp5, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1grp5, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintAsImage)
        Me.Print.SetPrintOnPages(Me.P1grp5, CType(resources.GetObject("P1grp5.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1grp5, "Text")
        Me.P1grp5.Size = New System.Drawing.Size(381, 158)
        Me.Print.SetStretch(Me.P1grp5, False)
        Me.P1grp5.TabIndex = 24
        Me.P1grp5.TabStop = False
        Me.Print.SetTrimming(Me.P1grp5, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1grp5, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Picture5
        '
        Me.Print.SetBackColour(Me.P1Picture5, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Picture5, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Picture5, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.P1Picture5, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Picture5, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Picture5.Location = New System.Drawing.Point(111, 15)
        Me.Print.SetMultiPagePrintMethod(Me.P1Picture5, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Picture5.Name = "P1Picture5"
        Me.Print.SetPrint(Me.P1Picture5, False)
        Me.Print.SetPrintFont(Me.P1Picture5, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Picture5, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Picture5, CType(resources.GetObject("P1Picture5.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Picture5, "Text")
        Me.P1Picture5.Size = New System.Drawing.Size(130, 94)
        Me.P1Picture5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Print.SetStretch(Me.P1Picture5, False)
        Me.P1Picture5.TabIndex = 0
        Me.P1Picture5.TabStop = False
        Me.Print.SetTrimming(Me.P1Picture5, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Picture5, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Notes5
        '
        Me.P1Notes5.AutoSize = True
        Me.Print.SetBackColour(Me.P1Notes5, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Notes5, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Notes5, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Notes5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Notes5, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Notes5, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Notes5.Location = New System.Drawing.Point(21, 137)
        Me.Print.SetMultiPagePrintMethod(Me.P1Notes5, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Notes5.Name = "P1Notes5"
        Me.Print.SetPrint(Me.P1Notes5, False)
        Me.Print.SetPrintFont(Me.P1Notes5, New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Notes5, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Notes5, CType(resources.GetObject("P1Notes5.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Notes5, "Text")
        Me.P1Notes5.Size = New System.Drawing.Size(55, 18)
        Me.Print.SetStretch(Me.P1Notes5, False)
        Me.P1Notes5.TabIndex = 2
        Me.P1Notes5.Text = "Label13"
        Me.Print.SetTrimming(Me.P1Notes5, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.P1Notes5, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Name5
        '
        Me.P1Name5.AutoSize = True
        Me.Print.SetBackColour(Me.P1Name5, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.P1Name5, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.P1Name5, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.P1Name5.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.P1Name5, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.P1Name5, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.P1Name5.Location = New System.Drawing.Point(6, 112)
        Me.Print.SetMultiPagePrintMethod(Me.P1Name5, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.P1Name5.Name = "P1Name5"
        Me.Print.SetPrint(Me.P1Name5, False)
        Me.Print.SetPrintFont(Me.P1Name5, New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.P1Name5, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.P1Name5, CType(resources.GetObject("P1Name5.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.P1Name5, "Text")
        Me.P1Name5.Size = New System.Drawing.Size(84, 27)
        Me.Print.SetStretch(Me.P1Name5, False)
        Me.P1Name5.TabIndex = 1
        Me.P1Name5.Text = "Label12"
        Me.P1Name5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Print.SetTrimming(Me.P1Name5, System.Drawing.StringTrimming.None)
        Me.P1Name5.UseMnemonic = False
        Me.Print.SetVerticalAlignment(Me.P1Name5, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'imgPoweredby
        '
        Me.Print.SetBackColour(Me.imgPoweredby, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.imgPoweredby, New System.Drawing.Rectangle(349, 871, 174, 146))
        Me.Print.SetDataOverflowAction(Me.imgPoweredby, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.imgPoweredby, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.imgPoweredby, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.imgPoweredby.Image = Global.Christmas_List_Maker.My.Resources.Resources.createdwith
        Me.imgPoweredby.Location = New System.Drawing.Point(349, 871)
        Me.Print.SetMultiPagePrintMethod(Me.imgPoweredby, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.imgPoweredby.Name = "imgPoweredby"
        Me.Print.SetPrint(Me.imgPoweredby, True)
        Me.Print.SetPrintFont(Me.imgPoweredby, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.imgPoweredby, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintAsImage)
        Me.Print.SetPrintOnPages(Me.imgPoweredby, CType(resources.GetObject("imgPoweredby.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.imgPoweredby, "Text")
        Me.imgPoweredby.Size = New System.Drawing.Size(174, 146)
        Me.imgPoweredby.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Print.SetStretch(Me.imgPoweredby, False)
        Me.imgPoweredby.TabIndex = 26
        Me.imgPoweredby.TabStop = False
        Me.Print.SetTrimming(Me.imgPoweredby, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.imgPoweredby, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        Me.Print.DocumentName = "MCL Form print Control"
        Me.Print.GridGranularity = CType(200, UShort)
        Me.Print.Landscape = False
        Me.Print.LogicalPages = 1
        Me.Print.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Me.Print.ShowGridOnPreview = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Print.SetBackColour(Me.Label12, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Label12, New System.Drawing.Rectangle(0, 0, 0, 0))
        Me.Print.SetDataOverflowAction(Me.Label12, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print.SetForeColour(Me.Label12, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Label12, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Label12.Location = New System.Drawing.Point(188, 367)
        Me.Print.SetMultiPagePrintMethod(Me.Label12, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Label12.Name = "Label12"
        Me.Print.SetPrint(Me.Label12, False)
        Me.Print.SetPrintFont(Me.Label12, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Label12, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Label12, CType(resources.GetObject("Label12.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Label12, "Text")
        Me.Label12.Size = New System.Drawing.Size(448, 55)
        Me.Print.SetStretch(Me.Label12, False)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Preview loading. . ."
        Me.Print.SetTrimming(Me.Label12, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Label12, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Print.SetBackColour(Me.Panel1, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Panel1, New System.Drawing.Rectangle(-2, 0, 848, 35))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Print.SetDataOverflowAction(Me.Panel1, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Print.SetForeColour(Me.Panel1, System.Drawing.Color.Transparent)
        Me.Print.SetHorizontalAlignment(Me.Panel1, EvriTra.ControlPrintSetting.HorizontalAlignments.Center)
        Me.Panel1.Location = New System.Drawing.Point(-2, 0)
        Me.Print.SetMultiPagePrintMethod(Me.Panel1, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Panel1.Name = "Panel1"
        Me.Print.SetPrint(Me.Panel1, True)
        Me.Print.SetPrintFont(Me.Panel1, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Panel1, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintAsImage)
        Me.Print.SetPrintOnPages(Me.Panel1, CType(resources.GetObject("Panel1.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Panel1, "Text")
        Me.Panel1.Size = New System.Drawing.Size(848, 35)
        Me.Print.SetStretch(Me.Panel1, False)
        Me.Panel1.TabIndex = 28
        Me.Print.SetTrimming(Me.Panel1, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Panel1, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Print.SetBackColour(Me.Label1, System.Drawing.Color.Transparent)
        Me.Print.SetBoundingRectangle(Me.Label1, New System.Drawing.Rectangle(0, 0, 838, 38))
        Me.Print.SetDataOverflowAction(Me.Label1, EvriTra.ControlPrintSetting.DataOverflowActions.ListAll)
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.ForestGreen
        Me.Print.SetForeColour(Me.Label1, System.Drawing.Color.ForestGreen)
        Me.Print.SetHorizontalAlignment(Me.Label1, EvriTra.ControlPrintSetting.HorizontalAlignments.Right)
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Print.SetMultiPagePrintMethod(Me.Label1, EvriTra.ControlPrintSetting.MultiPagePrintMethods.Normal)
        Me.Label1.Name = "Label1"
        Me.Print.SetPrint(Me.Label1, False)
        Me.Print.SetPrintFont(Me.Label1, New System.Drawing.Font("Comic Sans MS", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.Print.SetPrintMethod(Me.Label1, EvriTra.ControlPrintSetting.ControlPrintMethods.PrintNormal)
        Me.Print.SetPrintOnPages(Me.Label1, CType(resources.GetObject("Label1.PrintOnPages"), System.Collections.Generic.List(Of Boolean)))
        Me.Print.SetPropertyToPrint(Me.Label1, "Text")
        Me.Label1.Size = New System.Drawing.Size(838, 38)
        Me.Print.SetStretch(Me.Label1, False)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Milera's Christmas List"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Print.SetTrimming(Me.Label1, System.Drawing.StringTrimming.None)
        Me.Print.SetVerticalAlignment(Me.Label1, EvriTra.ControlPrintSetting.VerticalAlignments.Middle)
        '
        'P1Preview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(842, 1002)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.imgPoweredby)
        Me.Controls.Add(Me.P1grp10)
        Me.Controls.Add(Me.P1grp5)
        Me.Controls.Add(Me.P1grp9)
        Me.Controls.Add(Me.P1grp4)
        Me.Controls.Add(Me.P1grp8)
        Me.Controls.Add(Me.P1grp3)
        Me.Controls.Add(Me.P1grp7)
        Me.Controls.Add(Me.P1grp2)
        Me.Controls.Add(Me.P1grp6)
        Me.Controls.Add(Me.P1grp1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "P1Preview"
        Me.Text = "Printing"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1grp1.ResumeLayout(False)
        Me.P1grp1.PerformLayout()
        CType(Me.P1Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1grp6.ResumeLayout(False)
        Me.P1grp6.PerformLayout()
        CType(Me.P1Picture6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1grp7.ResumeLayout(False)
        Me.P1grp7.PerformLayout()
        CType(Me.P1Picture7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1grp2.ResumeLayout(False)
        Me.P1grp2.PerformLayout()
        CType(Me.P1Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1grp8.ResumeLayout(False)
        Me.P1grp8.PerformLayout()
        CType(Me.P1Picture8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1grp3.ResumeLayout(False)
        Me.P1grp3.PerformLayout()
        CType(Me.P1Picture3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1grp9.ResumeLayout(False)
        Me.P1grp9.PerformLayout()
        CType(Me.P1Picture9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1grp4.ResumeLayout(False)
        Me.P1grp4.PerformLayout()
        CType(Me.P1Picture4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1grp10.ResumeLayout(False)
        Me.P1grp10.PerformLayout()
        CType(Me.P1Picture10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1grp5.ResumeLayout(False)
        Me.P1grp5.PerformLayout()
        CType(Me.P1Picture5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgPoweredby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Print, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
