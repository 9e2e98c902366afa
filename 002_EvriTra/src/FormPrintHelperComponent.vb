' Adds print settings to each non-form control on a Windows Forms form through the designer's
' extender mechanism, and prints or previews the form as a page layout. Each Get and Set pair
' named in the ProvideProperty attributes reads or writes one member of the setting object that
' _ControlSettings holds for that control. Print, Preview and both dialogs work on one shared
' PrintDocument. Its BeginPrint handler applies the stored paper kind and resets the page
' counters. Each PrintPage call then draws the controls listed for the current logical page and
' decides whether another sheet follows. Owner drawn controls are handed to the
' OwnerDrawnControlPrint event instead of drawing themselves.
Imports System.ComponentModel

<ProvideProperty("TableColumnFormats", GetType(System.Windows.Forms.DataGrid))> _
<ProvideProperty("ForeColour", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("VerticalAlignment", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("BottomBorder", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("TopBorder", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("RightBorder", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("LeftBorder", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("PrintFont", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("BoundingRectangle", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("PrintMethod", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("Stretch", GetType(System.Windows.Forms.Control))> _
<System.ComponentModel.Designer(GetType(EvriTra.Design.FormPrintHelperComponentDesigner))> _
<ProvideProperty("AlternateRowBackgroundColour", GetType(System.Windows.Forms.DataGridView))> _
<ProvideProperty("TableColumnFormats", GetType(System.Windows.Forms.DataGridView))> _
<ProvideProperty("AlternateRowBackgroundColour", GetType(System.Windows.Forms.DataGrid))> _
<ProvideProperty("RichTextBoxPrintMethod", GetType(System.Windows.Forms.RichTextBox))> _
<ProvideProperty("HorizontalAlignment", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("Print", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("BackColour", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("PrintOnPages", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("DataOverflowAction", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("MultiPagePrintMethod", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("PropertyToPrint", GetType(System.Windows.Forms.Control))> _
<ProvideProperty("Trimming", GetType(System.Windows.Forms.Control))> _
Public Class FormPrintHelperComponent
    Inherits System.ComponentModel.Component
    Implements System.ComponentModel.IExtenderProvider
    Implements System.ComponentModel.ISupportInitialize

    'Declarations
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Shared by both dialogs and by Print and Preview, so page and printer choices made in a
    ''' dialog apply to the next print or preview of this document.
    ''' </summary>
    Friend WithEvents PrintDocument_Form As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Reused for every preview; Preview assigns the shared document to it each time before showing
    ''' it.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog_FormPrint As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' Bound to the shared document in InitializeComponent, so the printer picked here is the one
    ''' Print uses.
    ''' </summary>
    Friend WithEvents PrintDialog_Form As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' Also bound to the shared document; PageSetup copies its result into PaperKind and Landscape.
    ''' </summary>
    Friend WithEvents PageSetupDialog_FormPrint As System.Windows.Forms.PageSetupDialog
    ''' <summary>
    ''' Set by BeginPrint from the print action and read by PrintPage; the layout grid can only
    ''' appear while this is True.
    ''' </summary>
    Private _PreviewMode As Boolean = False
    ''' <summary>
    ''' Counts logical pages from 1. PrintPage advances it only once no control asks for another
    ''' sheet for the current logical page.
    ''' </summary>
    Private _LogicalPageNumber As Integer
    ''' <summary>
    ''' Counts sheets actually produced. BeginPrint sets it to 0, so the first PrintPage call makes
    ''' it 1.
    ''' </summary>
    Private _PhysicalPageNumber As Integer
    ''' <summary>
    ''' Only has an effect together with preview mode and a granularity above 0.
    ''' </summary>
    Private _ShowGridOnPreview As Boolean = False
    ''' <summary>
    ''' Spacing of the preview grid in page units. The default 0 leaves the grid off even when
    ''' ShowGridOnPreview is True, because PrintPage requires a value above 0.
    ''' </summary>
    Private _GridGranularity As UShort = 0

    ''' <summary>
    ''' Applied to the document's paper size only in BeginPrint, where the printer's list of paper
    ''' sizes can be searched for a match.
    ''' </summary>
    Private _PaperKind As System.Drawing.Printing.PaperKind = Drawing.Printing.PaperKind.A4
    ''' <summary>
    ''' Holds one setting object per extended control. Every extender Get and Set method and the
    ''' printing loop go through this collection.
    ''' </summary>
    Private _ControlSettings As New ControlPrintSettings

    'Events
    Public Delegate Sub BeforePrintEventhandler(ByVal sender As Object, ByVal e As BeforePrintEventArgs)

    ''' <summary>
    ''' Raised from DrawControl for controls whose print method is owner drawn, unless
    ''' OwnerDrawnDisable is True.
    ''' </summary>
    Public Event OwnerDrawnControlPrint(ByVal sender As Object, ByVal e As OwnerPrintControlEventArgs)
    ''' <summary>
    ''' Raised in BeginPrint after the paper size has been applied and before the page counters are
    ''' reset.
    ''' </summary>
    Public Event BeforePrint As BeforePrintEventhandler
    ''' <summary>
    ''' Raised once per sheet after its controls are drawn. Setting Cancel on the arguments ends the
    ''' print job after that sheet.
    ''' </summary>
    Public Event PagePrinted(ByVal sender As Object, ByVal e As PagePrintedEventArgs)

#Region " Component Designer generated code "

    'Required by the component designer
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass.New runs this class's own parameterless constructor, so the print objects exist
        ' before the component joins the container, which then disposes it along with its other
        ' components.
        MyClass.New()

        'Required for Windows.Forms Component Designer support
        Container.Add(Me)
    End Sub

    ''' <summary>
    ''' Builds the shared document and the three dialogs that every printing member relies on.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            ' The dialogs and the document are not in components, so they are disposed here.
            PrintPreviewDialog_FormPrint.Dispose()
            PrintDialog_Form.Dispose()
            PageSetupDialog_FormPrint.Dispose()
            PrintDocument_Form.Dispose()
        End If
        ' The base class disposal runs last, after the print objects created in
        ' InitializeComponent have been released.
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrintHelperComponent))
        Me.PrintDocument_Form = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog_FormPrint = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDialog_Form = New System.Windows.Forms.PrintDialog
        Me.PageSetupDialog_FormPrint = New System.Windows.Forms.PageSetupDialog
        '
        'PrintDocument_Form
        '
        Me.PrintDocument_Form.DocumentName = "LANVATO Form print Control"
        '
        'PrintPreviewDialog_FormPrint
        '
        Me.PrintPreviewDialog_FormPrint.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog_FormPrint.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog_FormPrint.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog_FormPrint.Enabled = True
        Me.PrintPreviewDialog_FormPrint.Icon = CType(resources.GetObject("PrintPreviewDialog_FormPrint.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog_FormPrint.Name = "PrintPreviewDialog_FormPrint"
        Me.PrintPreviewDialog_FormPrint.Visible = False
        '
        'PrintDialog_Form
        '
        Me.PrintDialog_Form.Document = Me.PrintDocument_Form
        Me.PrintDialog_Form.UseEXDialog = True
        '
        'PageSetupDialog_FormPrint
        '
        Me.PageSetupDialog_FormPrint.Document = Me.PrintDocument_Form
    End Sub
#End Region

#Region "Properties"


    ''' <summary>
    ''' Whether or not to disable printing of owner drawn controls
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property OwnerDrawnDisable() As Boolean
        Get
            Return _OwnerDrawnDisable
        End Get
        Set(ByVal Value As Boolean)
            _OwnerDrawnDisable = Value

        End Set
    End Property

    ''' <summary>
    ''' When True, DrawControl writes the control's name in red instead of raising
    ''' OwnerDrawnControlPrint, so a layout can be checked without an event handler.
    ''' </summary>
    Private _OwnerDrawnDisable As Boolean = False

    ''' <summary>
    ''' Whether or not to show grid on print when previewing
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("Whether or not to show a layout grid when previewing")> _
    Public Property ShowGridOnPreview() As Boolean
        Get
            Return _ShowGridOnPreview
        End Get
        Set(ByVal Value As Boolean)
            ' Read on each PrintPage call, so a change takes effect on the next preview without
            ' any other step.
            _ShowGridOnPreview = Value
        End Set
    End Property

    ''' <summary>
    ''' The grid display granularity
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("The granularity of the grid (if any) when previewing")> _
    Public Property GridGranularity() As UShort
        Get
            Return _GridGranularity
        End Get
        Set(ByVal Value As UShort)
            ' Values from 1 to 200 are stored as given. Anything else ends up as 200: for example
            ' 0 goes to the last branch and becomes 200, and 250 is capped to 200.
            If Value > 0 And Value <= 200 Then
                _GridGranularity = Value
            ElseIf Value < 0 Then
                _GridGranularity = 0
            Else
                _GridGranularity = 200
            End If

        End Set
    End Property

    Friend ReadOnly Property DocumentDetails() As String
        Get
            Dim strLandscape As String = "Portrait"
            If Landscape Then
                strLandscape = "Landscape"
            End If
            ' Builds a label such as "MyDoc (A4 , Landscape )" from the document name, the stored
            ' paper kind and the document's landscape flag.
            Return PrintDocument_Form.DocumentName & " (" & _PaperKind.ToString & " , " & strLandscape & " )"
        End Get
    End Property

    ''' <summary>
    ''' List of controls to be printed
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend ReadOnly Property ControlsToPrint() As List(Of System.Windows.Forms.Control)
        Get
            ' Only settings whose Print flag is set contribute their control. The order follows
            ' the settings collection's Values, and the list is rebuilt on each read.
            Dim ctlList As New List(Of System.Windows.Forms.Control)
            For Each ctl As ControlPrintSetting In _ControlSettings.Values
                If ctl.Print Then
                    ctlList.Add(ctl.Control)
                End If
            Next
            Return ctlList
        End Get
    End Property

    ''' <summary>
    ''' Perform a print preview of this form
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Preview()
        With PrintPreviewDialog_FormPrint
            ' Assigning the document each time ties the preview to the shared document. The
            ' preview run raises BeginPrint with PrintToPreview, which turns on preview mode and
            ' with it the optional grid.
            .Document = PrintDocument_Form
            ' Mono's preview leaves its own controller on the document, so a later Print would print nothing.
            Dim printController As System.Drawing.Printing.PrintController = PrintDocument_Form.PrintController
            .ShowDialog()
            ' Restoring the saved controller only after the modal dialog closes means the preview
            ' run has completely finished before the document is used again.
            PrintDocument_Form.PrintController = printController
        End With

    End Sub

    ''' <summary>
    ''' Perform an immediate print without showing printer dialog
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Print()
        ' Prints straight to the printer held in the document's printer settings. BeginPrint sees
        ' a non-preview action, so no layout grid is drawn.
        PrintDocument_Form.Print()
    End Sub

    ''' <summary>
    ''' Show the printer dialog
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PrintSetup()
        With Me.PrintDialog_Form
            ' Because the dialog is bound to the shared document, a printer chosen here is kept in
            ' the document's printer settings for the next Print. Nothing else is copied on OK.
            If .ShowDialog = DialogResult.OK Then
            End If
        End With
    End Sub

    ''' <summary>
    ''' Show the page setup dialog
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PageSetup()
        With Me.PageSetupDialog_FormPrint
            If .ShowDialog = DialogResult.OK Then
                ' On OK the chosen paper kind and orientation are copied back, so they carry into
                ' the next BeginPrint. Cancel leaves both unchanged.
                PaperKind = .PageSettings.PaperSize.Kind
                Landscape = .PageSettings.Landscape
            End If
        End With
    End Sub

    ''' <summary>
    ''' Save this control as code behind
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SaveAsCode()
        ' The writer is given this component itself and does all the saving in SaveAs.
        Dim generator As New PrintControlCodeWriter(Me)
        generator.SaveAs()

    End Sub


    ''' <summary>
    ''' The paper size to use
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("The paper kind (A4, Letter, A3 etc..) to print this form on")> _
    <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Property PaperKind() As System.Drawing.Printing.PaperKind
        Get
            Return _PaperKind
        End Get
        Set(ByVal Value As System.Drawing.Printing.PaperKind)
            ' Only the field changes here. The document's paper size follows at the next
            ' BeginPrint.
            _PaperKind = Value
        End Set
    End Property

    ''' <summary>
    ''' Whether the form is to be printed in landscape mode or not
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("Whether to print in landscape or not")> _
    <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Property Landscape() As Boolean
        Get
            ' Unlike PaperKind, orientation is kept directly on the document's default page
            ' settings, so a change takes effect with no further step.
            Return PrintDocument_Form.DefaultPageSettings.Landscape
        End Get
        Set(ByVal Value As Boolean)
            PrintDocument_Form.DefaultPageSettings.Landscape = Value
        End Set
    End Property

    ''' <summary>
    ''' The document name (shown in printer spool )
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("The name of the document to print")> _
    <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Property DocumentName() As String
        Get
            Return PrintDocument_Form.DocumentName
        End Get
        Set(ByVal Value As String)
            ' The name shown in the spool is the document's own, so there is no copy here to keep
            ' in step.
            PrintDocument_Form.DocumentName = Value
        End Set
    End Property

    ''' <summary>
    ''' The number of logical pages in this document
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("The number of logical pages in this document")> _
    <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Property LogicalPages() As Integer
        Get
            ' The count is kept by the settings collection, which also decides which controls
            ' belong to each logical page.
            Return _ControlSettings.LogicalpageCount

        End Get
        Set(ByVal Value As Integer)
            ' PrintPage ends a job once the logical page number passes this count, so at least one
            ' page is required; 0 or a negative number throws before anything is stored.
            If Value < 1 Then
                Throw New System.ArgumentException("Minimum number of pages is 1", "LogicalPages")
            End If
            _ControlSettings.LogicalpageCount = Value

        End Set
    End Property

    ''' <summary>
    ''' Whether to print the control or not
    ''' </summary>
    ''' <param name="myControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("True to include this control on the printed page")> _
<System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetPrint(ByVal myControl As System.Windows.Forms.Control) As Boolean
        ' The form itself is always reported as printed, without a settings lookup. CanExtend
        ' never offers extender properties to a form.
        If TypeOf myControl Is Form Then
            Return True
        End If
        ' Each extender getter and setter below reads or writes one member of the setting that
        ' _ControlSettings.Item returns for the given control.
        Return _ControlSettings.Item(myControl).Print
    End Function

    <System.ComponentModel.Description("True to include this control on the printed page")> _
    <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetPrint(ByVal myControl As System.Windows.Forms.Control, ByVal Value As Boolean)
        ' A cleared flag keeps the control's setting but makes PrintPage skip drawing it and
        ' ControlsToPrint leave it out.
        _ControlSettings.Item(myControl).Print = Value

    End Sub

    <System.ComponentModel.Description("The print method to use to print this control")> _
    <System.ComponentModel.Category("LANVATO Form Print Utility")> _
        Public Function GetPrintMethod(ByVal mycontrol As System.Windows.Forms.Control) As ControlPrintSetting.ControlPrintMethods

        ' The chosen method decides in DrawControl whether the control goes to the owner drawn
        ' event or draws itself through its setting.
        Return _ControlSettings.Item(mycontrol).PrintMethod
    End Function

    <System.ComponentModel.Description("The print method to use to print this control")> _
    <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetPrintMethod(ByVal mycontrol As System.Windows.Forms.Control, ByVal value As ControlPrintSetting.ControlPrintMethods)
        _ControlSettings.Item(mycontrol).PrintMethod = value
    End Sub

    <System.ComponentModel.Description("The rectangle area on the printed page to print this control in")> _
    <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetBoundingRectangle(ByVal mycontrol As System.Windows.Forms.Control) As System.Drawing.Rectangle
        ' When owner drawing is switched off, DrawControl places the red placeholder text inside
        ' this rectangle.
        Return _ControlSettings.Item(mycontrol).BoundingRectangle
    End Function

    <System.ComponentModel.Description("The rectangle area on the printed page to print this control in")> _
    <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetBoundingRectangle(ByVal myControl As System.Windows.Forms.Control, ByVal Value As System.Drawing.Rectangle)
        _ControlSettings.Item(myControl).BoundingRectangle = Value
    End Sub

    <System.ComponentModel.Description("The font to print this control with")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetPrintFont(ByVal mycontrol As System.Windows.Forms.Control) As System.Drawing.Font
        ' Besides normal printing, this font is used for the red placeholder text of owner drawn
        ' controls when OwnerDrawnDisable is set.
        Return _ControlSettings.Item(mycontrol).PrintFont

    End Function

    <System.ComponentModel.Description("The font to print this control with")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetPrintFont(ByVal myControl As System.Windows.Forms.Control, ByVal Value As System.Drawing.Font)
        _ControlSettings.Item(myControl).PrintFont = Value

    End Sub

    <System.ComponentModel.Description("The border to draw on the left hand side of this control bounding rectangle")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetLeftBorder(ByVal mycontrol As System.Windows.Forms.Control) As System.Drawing.Pen
        ' Each side has its own pen, so each edge of the bounding rectangle can be drawn
        ' differently.
        Return _ControlSettings.Item(mycontrol).LeftBorder
    End Function

    <System.ComponentModel.Description("The border to draw on the left hand side of this control bounding rectangle")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetLeftBorder(ByVal myControl As System.Windows.Forms.Control, ByVal Value As System.Drawing.Pen)

        _ControlSettings.Item(myControl).LeftBorder = Value

    End Sub


    <System.ComponentModel.Description("The border to draw on the Right hand side of this control bounding rectangle")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetRightBorder(ByVal mycontrol As System.Windows.Forms.Control) As System.Drawing.Pen
        Return _ControlSettings.Item(mycontrol).RightBorder
    End Function

    <System.ComponentModel.Description("The border to draw on the Right hand side of this control bounding rectangle")> _
      <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetRightBorder(ByVal myControl As System.Windows.Forms.Control, ByVal Value As System.Drawing.Pen)

        _ControlSettings.Item(myControl).RightBorder = Value

    End Sub

    <System.ComponentModel.Description("The border to draw on the top  side of this control bounding rectangle")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetTopBorder(ByVal mycontrol As System.Windows.Forms.Control) As System.Drawing.Pen
        Return _ControlSettings.Item(mycontrol).TopBorder
    End Function

    <System.ComponentModel.Description("The border to draw on the top  side of this control bounding rectangle")> _
  <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetTopBorder(ByVal myControl As System.Windows.Forms.Control, ByVal Value As System.Drawing.Pen)

        _ControlSettings.Item(myControl).TopBorder = Value

    End Sub

    <System.ComponentModel.Description("The border to draw on the bottom side of this control bounding rectangle")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetBottomBorder(ByVal mycontrol As System.Windows.Forms.Control) As System.Drawing.Pen
        Return _ControlSettings.Item(mycontrol).BottomBorder
    End Function

    <System.ComponentModel.Description("The border to draw on the bottom side of this control bounding rectangle")> _
  <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetBottomBorder(ByVal myControl As System.Windows.Forms.Control, ByVal Value As System.Drawing.Pen)

        _ControlSettings.Item(myControl).BottomBorder = Value

    End Sub

    <System.ComponentModel.Description("The vertical alignment within the bounding rectangle")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
Public Function GetVerticalAlignment(ByVal mycontrol As System.Windows.Forms.Control) As ControlPrintSetting.VerticalAlignments
        ' The vertical and horizontal alignments decide how DrawString positions placeholder text
        ' within the rectangle; see the mapping there.
        Return _ControlSettings.Item(mycontrol).VerticalAlignment
    End Function

    <System.ComponentModel.Description("The vertical alignment within the bounding rectangle")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
Public Sub SetVerticalAlignment(ByVal mycontrol As System.Windows.Forms.Control, ByVal Value As ControlPrintSetting.VerticalAlignments)
        _ControlSettings.Item(mycontrol).VerticalAlignment = Value

    End Sub

    <System.ComponentModel.Description("The horizontal alignment within the bounding rectangle")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
Public Function GetHorizontalAlignment(ByVal mycontrol As System.Windows.Forms.Control) As ControlPrintSetting.HorizontalAlignments
        Return _ControlSettings.Item(mycontrol).HorizontalAlignment
    End Function

    <System.ComponentModel.Description("The horizontal alignment within the bounding rectangle")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
Public Sub SetHorizontalAlignment(ByVal mycontrol As System.Windows.Forms.Control, ByVal Value As ControlPrintSetting.HorizontalAlignments)
        _ControlSettings.Item(mycontrol).HorizontalAlignment = Value

    End Sub

    <System.ComponentModel.Description("The colour to fill the bounding rectangle")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
     Public Function GetBackColour(ByVal mycontrol As System.Windows.Forms.Control) As System.Drawing.Color
        ' The back and fore colours are stored per control and are independent of the control's
        ' own on-screen colours.
        Return _ControlSettings.Item(mycontrol).BackColour
    End Function

    <System.ComponentModel.Description("The colour to fill the bounding rectangle")> _
   <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetBackColour(ByVal mycontrol As System.Windows.Forms.Control, ByVal value As System.Drawing.Color)
        _ControlSettings.Item(mycontrol).BackColour = value
    End Sub

    <System.ComponentModel.Description("The colour to draw the foreground text")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
Public Function GetForeColour(ByVal mycontrol As System.Windows.Forms.Control) As System.Drawing.Color
        Return _ControlSettings.Item(mycontrol).ForeColour
    End Function

    <System.ComponentModel.Description("The colour to draw the foreground text")> _
       <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetForeColour(ByVal mycontrol As System.Windows.Forms.Control, ByVal value As System.Drawing.Color)
        _ControlSettings.Item(mycontrol).ForeColour = value
    End Sub

    <System.ComponentModel.Description("Whether to stretch the image to fit the bounding box")> _
           <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetStretch(ByVal mycontrol As System.Windows.Forms.Control) As Boolean
        ' The stretch flag is stored per control like the other settings and is not applied
        ' anywhere in this class.
        Return _ControlSettings.Item(mycontrol).Stretch
    End Function

    <System.ComponentModel.Description("Whether to stretch the image to fit the bounding box")> _
           <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetStretch(ByVal mycontrol As System.Windows.Forms.Control, ByVal Value As Boolean)
        _ControlSettings.Item(mycontrol).Stretch = Value
    End Sub

    <System.ComponentModel.Description("The text trimming mode to use if the text length exceeds the boundary box")> _
           <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetTrimming(ByVal mycontrol As System.Windows.Forms.Control) As System.Drawing.StringTrimming
        Return _ControlSettings.Item(mycontrol).Trimming
    End Function

    <System.ComponentModel.Description("The text trimming mode to use if the text length exceeds the boundary box")> _
            <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetTrimming(ByVal mycontrol As System.Windows.Forms.Control, ByVal value As System.Drawing.StringTrimming)
        _ControlSettings.Item(mycontrol).Trimming = value
    End Sub

    <System.ComponentModel.Description("The property of the control to print out")> _
     <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetPropertyToPrint(ByVal myControl As System.Windows.Forms.Control) As String
        Return _ControlSettings.Item(myControl).PropertyToPrint
    End Function

    <System.ComponentModel.Description("The property of the control to print out")> _
     <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetPropertyToPrint(ByVal myControl As System.Windows.Forms.Control, ByVal PropertyName As String)
        ' Reflection looks for a public property of that name on the control's runtime type, and a
        ' name the control lacks is rejected here. Only the name is checked, not its type, so
        ' GetControlText still falls back to ToString when the property is not a String.
        If myControl.GetType.GetProperty(PropertyName) Is Nothing Then
            Throw New ArgumentException(PropertyName & " is not a property of " & myControl.Name)
        End If
        _ControlSettings.Item(myControl).PropertyToPrint = PropertyName
    End Sub

    <System.ComponentModel.Description("How this control should be printed on multiple page documents")> _
   <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetMultiPagePrintMethod(ByVal myControl As System.Windows.Forms.Control) As ControlPrintSetting.MultiPagePrintMethods
        ' How a control behaves across several logical pages is kept in its setting; PrintPage
        ' asks the collection which settings belong to each page.
        Return _ControlSettings.Item(myControl).MultiPagePrintMethod
    End Function

    <System.ComponentModel.Description("How this control should be printed on multiple page documents")> _
    <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetMultiPagePrintMethod(ByVal myControl As System.Windows.Forms.Control, ByVal Value As ControlPrintSetting.MultiPagePrintMethods)
        _ControlSettings.Item(myControl).MultiPagePrintMethod = Value
    End Sub

#Region "Properties for extender provided Text Related Controls"
    ''' <summary>
    ''' How to handle the data overflow issue
    ''' </summary>
    ''' <param name="myControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("How this control is printed if the data in it exceeds that printable in the bounding rectangle")> _
    <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetDataOverflowAction(ByVal myControl As System.Windows.Forms.Control) As ControlPrintSetting.DataOverflowActions
        ' The overflow action is kept in the setting; an overflowing control reports this through
        ' HasMorePages, which PrintPage reads after drawing.
        Return _ControlSettings.Item(myControl).DataOverflowAction
    End Function

    <System.ComponentModel.Description("How this control is printed if the data in it exceeds that printable in the bounding rectangle")> _
        <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetDataOverflowAction(ByVal mycontrol As System.Windows.Forms.Control, ByVal Value As ControlPrintSetting.DataOverflowActions)
        _ControlSettings.Item(mycontrol).DataOverflowAction = Value
    End Sub

    <System.ComponentModel.Description("How this control is printed if the data in it exceeds that printable in the bounding rectangle")> _
         <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetPrintOnPages(ByVal mycontrol As System.Windows.Forms.Control) As List(Of Boolean)
        Return _ControlSettings.Item(mycontrol).PrintOnPages
    End Function
    <System.ComponentModel.Description("How this control is printed if the data in it exceeds that printable in the bounding rectangle")> _
   <System.ComponentModel.Category("LANVATO Form Print Utility")> _
       Public Sub SetPrintOnPages(ByVal mycontrol As System.Windows.Forms.Control, ByVal value As List(Of Boolean))
        _ControlSettings.Item(mycontrol).PrintOnPages = value
    End Sub
#End Region

#Region " Properties provided for extended RTF Control"

    <System.ComponentModel.Description("The way to print rich text box controls")> _
          <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetRichTextBoxPrintMethod(ByVal mycontrol As System.Windows.Forms.Control) As RTFControlPrintSetting.RichTextBoxPrintMethods
        ' The cast requires the control's setting to be an RTFControlPrintSetting; any other
        ' setting type raises InvalidCastException. The attribute offers this property only on
        ' RichTextBox controls.
        Return DirectCast(_ControlSettings.Item(mycontrol), RTFControlPrintSetting).RichTextBoxPrintMethod
    End Function

    <System.ComponentModel.Description("The way to print rich text box controls")> _
          <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Sub SetRichTextBoxPrintMethod(ByVal myControl As System.Windows.Forms.Control, ByVal value As RTFControlPrintSetting.RichTextBoxPrintMethods)
        DirectCast(_ControlSettings.Item(myControl), RTFControlPrintSetting).RichTextBoxPrintMethod = value
    End Sub

#End Region

#Region "Properties for Extended Grid Controls"


    <System.ComponentModel.Description("AlternateRowBackgroundColour")> _
           <System.ComponentModel.Category("LANVATO Form Print Utility")> _
    Public Function GetAlternateRowBackgroundColour(ByVal mycontrol As System.Windows.Forms.Control) As System.Drawing.Color
        ' Same cast rule with TableControlPrintSetting. The attributes offer this property on
        ' DataGrid and DataGridView controls only.
        Return DirectCast(_ControlSettings.Item(mycontrol), TableControlPrintSetting).AlternateRowBackgroundColour

    End Function

    Public Sub SetAlternateRowBackgroundColour(ByVal mycontrol As System.Windows.Forms.Control, ByVal Value As System.Drawing.Color)

        DirectCast(_ControlSettings.Item(mycontrol), TableControlPrintSetting).AlternateRowBackgroundColour = Value

    End Sub

    <System.ComponentModel.Description("The cell format collection to use to print this table")> _
       <System.ComponentModel.Category("LANVATO Form Print Utility")> _
Public Function GetTableColumnFormats(ByVal myControl As System.Windows.Forms.Control) As GridColumnFormatCollection
        ' The setter replaces the whole format collection rather than editing individual columns.
        Return DirectCast(_ControlSettings.Item(myControl), TableControlPrintSetting).ColumnFormats

    End Function

    <System.ComponentModel.Description("The cell format collection to use to print this table")> _
       <System.ComponentModel.Category("LANVATO Form Print Utility")> _
Public Sub SetTableColumnFormats(ByVal myControl As System.Windows.Forms.Control, ByVal value As GridColumnFormatCollection)
        DirectCast(_ControlSettings.Item(myControl), TableControlPrintSetting).ColumnFormats = value

    End Sub

#End Region
#End Region






    Public Function CanExtend(ByVal extendee As Object) As Boolean Implements System.ComponentModel.IExtenderProvider.CanExtend
        ' The Form test has to come first, because a Form is also a Control and would otherwise be
        ' accepted by the next branch. Anything that is not a control, such as a plain component,
        ' is refused.
        If TypeOf extendee Is System.Windows.Forms.Form Then
            Return False
        ElseIf TypeOf extendee Is System.Windows.Forms.Control Then
            Return True
        Else
            Return False
        End If

    End Function

#Region "Printing Code"

    Private Sub PrintDocument_Form_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument_Form.BeginPrint

        ' Records whether this run is a preview, which the grid drawing in PrintPage depends on.
        If e.PrintAction = Drawing.Printing.PrintAction.PrintToPreview Then
            _PreviewMode = True
        Else
            _PreviewMode = False
        End If

        ' The paper kind is applied here, where the printer's paper sizes are known. Custom names
        ' no size, so paper of a custom size, as PageSetup may leave it, is kept.
        With PrintDocument_Form.DefaultPageSettings
            ' Takes the first printer paper size whose kind matches. If the printer offers none,
            ' the previous paper size stays in place.
            For Each size As Drawing.Printing.PaperSize In .PrinterSettings.PaperSizes
                If size.Kind = _PaperKind AndAlso _PaperKind <> Drawing.Printing.PaperKind.Custom Then
                    .PaperSize = size
                    Exit For
                End If
            Next
        End With

        'Raise the beforeprint event
        RaiseEvent BeforePrint(Me, New BeforePrintEventArgs)
        ' The counters restart on every job, so a preview followed by a print starts both runs at
        ' logical page 1.
        _LogicalPageNumber = 1
        _PhysicalPageNumber = 0

        ' Settings on the first logical page are reset before any sheet is drawn, so each starts
        ' the job from its logical-page starting state.
        For Each ctlSetting As ControlPrintSetting In _ControlSettings.ControlsToPrintForLogicalPage(_LogicalPageNumber)
            'Reset things in preparation for printing out
            ctlSetting.NewLogicalPage()

        Next


    End Sub

    Private Sub PrintDocument_Form_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles PrintDocument_Form.QueryPageSettings

    End Sub

    Private Sub PrintDocument_Form_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument_Form.PrintPage
        ' The first call of a job makes this 1, because BeginPrint reset it to 0.
        _PhysicalPageNumber += 1

        'Draw a grid to provide a reference if necessary

        If _PreviewMode AndAlso _ShowGridOnPreview And _GridGranularity > 0 Then
            ' Lines are spaced by the granularity in page units from the top-left corner. For
            ' example, with granularity 50 and a page width of 827, vertical lines fall at 0, 50,
            ' and so on up to 800.
            For I As Integer = 0 To e.PageBounds.Width Step _GridGranularity
                e.Graphics.DrawLine(Pens.LightBlue, I, 0, I, e.PageBounds.Height)
                ' Horizontal lines use the same spacing down the page height.
                For J As Integer = 0 To e.PageBounds.Height Step _GridGranularity
                    e.Graphics.DrawLine(Pens.LightBlue, 0, J, e.PageBounds.Width, J)
                Next

            Next
        End If

        Dim PageNeedsMoreHandling As Boolean
        ' Controls are drawn in the order the collection returns for this logical page, so later
        ' ones paint over earlier ones where their rectangles overlap.
        For Each ctlSetting As ControlPrintSetting In _ControlSettings.ControlsToPrintForLogicalPage(_LogicalPageNumber)

            If ctlSetting.Print Then

                DrawControl(e.Graphics, ctlSetting)
            End If
            ' A control's request for more sheets counts even when its Print flag is off.
            PageNeedsMoreHandling = PageNeedsMoreHandling Or (ctlSetting.HasMorePages)

        Next
        'Raise the pageprinted event
        Dim PageData As New PagePrintedEventArgs(_LogicalPageNumber, _PhysicalPageNumber)
        ' Handlers see both counters. For one logical page that overflows onto three sheets, they
        ' receive logical 1 with physical 1, 2 and 3.
        RaiseEvent PagePrinted(Me, PageData)

        ' A Cancel set by a handler skips all page logic and ends the job immediately.
        If PageData.Cancel = False Then
            'If any control suggests an additional page is required, make sure it is (i.e. automatic table overflow)
            If PageNeedsMoreHandling Then
                ' The logical page is not advanced here, so the same logical page is drawn again
                ' on the next sheet and the overflowing control continues. The assignment after
                ' this block keeps HasMorePages True while the page number is within LogicalPages.
                e.HasMorePages = True
            Else

                'If we havent printed the last logical page, move onto the next one
                If _LogicalPageNumber <= LogicalPages Then

                    ' Settings of the page just finished are reset before the number moves on.
                    For Each ctlSetting As ControlPrintSetting In _ControlSettings.ControlsToPrintForLogicalPage(_LogicalPageNumber)
                        'Reset things in preparation for printing out
                        ctlSetting.NewLogicalPage()
                    Next
                    ' With LogicalPages = 2: after sheet 1 the number goes from 1 to 2 and
                    ' HasMorePages is True. After sheet 2 it becomes 3, 3 <= 2 is False, and the
                    ' job ends with two sheets.
                    _LogicalPageNumber += 1
                End If
            End If
            '... and should we need a new logical page?
            e.HasMorePages = (_LogicalPageNumber <= LogicalPages)
        Else
            e.HasMorePages = False
        End If


    End Sub

    ''' <summary>
    ''' Draw a control on to the canvas
    ''' </summary>
    ''' <param name="g">Graphic drawing surface</param>
    ''' <param name="ctlIn">This FormPrintSetting</param>
    ''' <remarks></remarks>
    Private Sub DrawControl(ByVal g As System.Drawing.Graphics, ByVal ctlIn As ControlPrintSetting)

        'Check for owner drawn drawing
        Select Case ctlIn.PrintMethod

            Case ControlPrintSetting.ControlPrintMethods.PrintAsOwnerDrawn

                If Me.OwnerDrawnDisable = True Then
                    ' With owner drawing switched off, the control's name plus "(owner drawn)" is
                    ' written in red inside its bounding rectangle as a placeholder, using its
                    ' alignments and print font.
                    DrawString(g, ctlIn.BoundingRectangle, ctlIn.VerticalAlignment, ctlIn.HorizontalAlignment, Brushes.Red, StringTrimming.None, ctlIn.PrintFont, ctlIn.Control.Name & "(owner drawn)")
                Else
                    ' The handler receives the page graphics and the full setting, and is
                    ' responsible for drawing everything for this control.
                    RaiseEvent OwnerDrawnControlPrint(Me, New OwnerPrintControlEventArgs(g, ctlIn))

                End If

            Case Else
                ' All other print methods are left to the setting itself, which draws onto the
                ' page graphics.
                ctlIn.PrintOnPage(g)

        End Select


    End Sub

    ''' <summary>
    ''' Draw a string in the region
    ''' </summary>
    ''' <param name="Canvas"></param>
    ''' <param name="PrintableArea"></param>
    ''' <param name="VerticalAlignmentIn"></param>
    ''' <param name="HorizontalAlignmentIn"></param>
    ''' <param name="ForegroundBrush"></param>
    ''' <param name="Trimming"></param>
    ''' <param name="FontIn"></param>
    ''' <param name="TextIn"></param>
    ''' <remarks></remarks>
    Private Sub DrawString(ByVal Canvas As System.Drawing.Graphics, ByVal PrintableArea As System.Drawing.Rectangle, ByVal VerticalAlignmentIn As ControlPrintSetting.VerticalAlignments, ByVal HorizontalAlignmentIn As ControlPrintSetting.HorizontalAlignments, ByVal ForegroundBrush As System.Drawing.Brush, ByVal Trimming As System.Drawing.StringTrimming, ByVal FontIn As System.Drawing.Font, ByVal TextIn As String)

        Dim myStringFormat As New StringFormat
        ' Left and Top map to Near, Right and Bottom to Far. Any other value centres the text.
        If HorizontalAlignmentIn = ControlPrintSetting.HorizontalAlignments.Left Then
            ' Left maps to Near, Right maps to Far, and any other horizontal value centres the
            ' text.
            myStringFormat.Alignment = StringAlignment.Near
        ElseIf HorizontalAlignmentIn = ControlPrintSetting.HorizontalAlignments.Right Then
            myStringFormat.Alignment = StringAlignment.Far
        Else
            myStringFormat.Alignment = StringAlignment.Center
        End If
        ' Vertical alignment follows the same rule through LineAlignment: Top is Near, Bottom is
        ' Far, and any other value centres.
        If VerticalAlignmentIn = ControlPrintSetting.VerticalAlignments.Top Then
            myStringFormat.LineAlignment = StringAlignment.Near
        ElseIf VerticalAlignmentIn = ControlPrintSetting.VerticalAlignments.Bottom Then
            myStringFormat.LineAlignment = StringAlignment.Far
        Else
            myStringFormat.LineAlignment = StringAlignment.Center
        End If

        ' Text that does not fit the rectangle is clipped to it by the rectangle overload of
        ' DrawString.
        Canvas.DrawString(TextIn, FontIn, ForegroundBrush, PrintableArea, myStringFormat)
        ' The format is released once the text is drawn, because StringFormat is disposable.
        myStringFormat.Dispose()

    End Sub

    ''' <summary>
    ''' Work out the image corresponding to this control
    ''' </summary>
    ''' <param name="ctlIn">The control</param>
    ''' <returns>The image  , or nothing</returns>
    ''' <remarks>When handling picture boxes get an image, when handling 
    ''' everything else, create an image of the control</remarks>
    Private Function GetControlImage(ByVal ctlIn As System.Windows.Forms.Control) As System.Drawing.Image

        'Try and get an image property first
        Dim propertyInfo As Reflection.PropertyInfo = ctlIn.GetType.GetProperty("Image", GetType(System.Drawing.Image))
        ' A control with no public Image property of type Image is rendered to a new bitmap of its
        ' own width and height, and the caller then owns that bitmap. Otherwise the property's
        ' value is returned, which may be Nothing when no image is set.
        If propertyInfo Is Nothing Then
            'if we cant find an image property (and if we can't find Picturebox.GetType.GetProperty("Image")
            'for some obscure reason), make an image of the control
            Dim newImage As New Bitmap(ctlIn.Width, ctlIn.Height)
            ctlIn.DrawToBitmap(newImage, ctlIn.ClientRectangle)
            Return newImage
        Else
            ' The image returned here is the control's own object, so the caller should not
            ' dispose it.
            Return DirectCast(propertyInfo.GetValue(ctlIn, Nothing), System.Drawing.Image)
        End If


    End Function

    Private Function GetControlText(ByVal ctlIn As System.Windows.Forms.Control) As String

        'Try and get the designated property of this control
        Dim propertyname As String = _ControlSettings.Item(ctlIn).PropertyToPrint
        ' The property must also be of type String. A name that exists with another type falls
        ' back to the control's ToString text.
        Dim propertyInfo As Reflection.PropertyInfo = ctlIn.GetType.GetProperty(propertyname, GetType(System.String))
        If propertyInfo Is Nothing Then
            Return ctlIn.ToString()
        Else
            Return CStr(propertyInfo.GetValue(ctlIn, Nothing))
        End If

    End Function


#End Region

#Region "ISupportInitialize implementation"


    ''' <summary>
    ''' Nothing needs doing at the start of designer initialisation.
    ''' </summary>
    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit

    End Sub

    ''' <summary>
    ''' Runs after the designer has set all properties, and only writes a trace message.
    ''' </summary>
    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        'Put any components that depend on other components being loaded into here
        Trace.WriteLine("Component initialised")
    End Sub

#End Region

End Class  ' //class FormPrintHelperComponent
