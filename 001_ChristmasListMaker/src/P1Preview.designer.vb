<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class P1Preview
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Picture4 As System.Windows.Forms.PictureBox
    Friend WithEvents Name4 As System.Windows.Forms.Label
    Friend WithEvents notes4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Picture3 As System.Windows.Forms.PictureBox
    Friend WithEvents Name3 As System.Windows.Forms.Label
    Friend WithEvents notes3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Picture2 As System.Windows.Forms.PictureBox
    Friend WithEvents Name2 As System.Windows.Forms.Label
    Friend WithEvents notes2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents Name1 As System.Windows.Forms.Label
    Friend WithEvents Notes1 As System.Windows.Forms.Label
    Friend WithEvents notes4888 As System.Windows.Forms.Label
    Friend WithEvents Name4666 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents P1grp1 As System.Windows.Forms.GroupBox
    Friend WithEvents P1Notes1 As System.Windows.Forms.Label
    Friend WithEvents P1Name1 As System.Windows.Forms.Label
    Friend WithEvents P1Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents P1grp6 As System.Windows.Forms.GroupBox
    Friend WithEvents P1Picture6 As System.Windows.Forms.PictureBox
    Friend WithEvents P1Notes6 As System.Windows.Forms.Label
    Friend WithEvents P1Name6 As System.Windows.Forms.Label
    Friend WithEvents P1grp7 As System.Windows.Forms.GroupBox
    Friend WithEvents P1Picture7 As System.Windows.Forms.PictureBox
    Friend WithEvents P1Notes7 As System.Windows.Forms.Label
    Friend WithEvents P1Name7 As System.Windows.Forms.Label
    Friend WithEvents P1grp2 As System.Windows.Forms.GroupBox
    Friend WithEvents P1Picture2 As System.Windows.Forms.PictureBox
    Friend WithEvents P1Notes2 As System.Windows.Forms.Label
    Friend WithEvents P1Name2 As System.Windows.Forms.Label
    Friend WithEvents P1grp8 As System.Windows.Forms.GroupBox
    Friend WithEvents P1Picture8 As System.Windows.Forms.PictureBox
    Friend WithEvents P1Notes8 As System.Windows.Forms.Label
    Friend WithEvents P1Name8 As System.Windows.Forms.Label
    Friend WithEvents P1grp3 As System.Windows.Forms.GroupBox
    Friend WithEvents P1Picture3 As System.Windows.Forms.PictureBox
    Friend WithEvents P1Notes3 As System.Windows.Forms.Label
    Friend WithEvents P1Name3 As System.Windows.Forms.Label
    Friend WithEvents P1grp9 As System.Windows.Forms.GroupBox
    Friend WithEvents P1Picture9 As System.Windows.Forms.PictureBox
    Friend WithEvents P1Notes9 As System.Windows.Forms.Label
    Friend WithEvents P1Name9 As System.Windows.Forms.Label
    Friend WithEvents P1grp4 As System.Windows.Forms.GroupBox
    Friend WithEvents P1Picture4 As System.Windows.Forms.PictureBox
    Friend WithEvents P1Notes4 As System.Windows.Forms.Label
    Friend WithEvents P1Name4 As System.Windows.Forms.Label
    Friend WithEvents P1grp10 As System.Windows.Forms.GroupBox
    Friend WithEvents P1Picture10 As System.Windows.Forms.PictureBox
    Friend WithEvents P1Notes10 As System.Windows.Forms.Label
    Friend WithEvents P1Name10 As System.Windows.Forms.Label
    Friend WithEvents P1grp5 As System.Windows.Forms.GroupBox
    Friend WithEvents P1Picture5 As System.Windows.Forms.PictureBox
    Friend WithEvents P1Notes5 As System.Windows.Forms.Label
    Friend WithEvents P1Name5 As System.Windows.Forms.Label
    Friend WithEvents imgPoweredby As System.Windows.Forms.PictureBox
    Friend WithEvents Print As EvriTra.FormPrintHelperComponent
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
