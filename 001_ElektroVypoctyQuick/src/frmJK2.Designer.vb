<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJK2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmbPZV As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TimStart As System.Windows.Forms.Timer
    Friend WithEvents TimVyp As System.Windows.Forms.Timer
    Friend WithEvents TimBar As System.Windows.Forms.Timer
    Friend WithEvents lblPIn As System.Windows.Forms.Label
    Friend WithEvents imgZem As System.Windows.Forms.PictureBox
    Friend WithEvents cmbModpor As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents imgNamitka As System.Windows.Forms.PictureBox
    Friend WithEvents imgUloz As System.Windows.Forms.PictureBox
    Friend WithEvents txtUloz As System.Windows.Forms.TextBox
    Friend WithEvents cmbUloz As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblPPoj As System.Windows.Forms.Label
    Friend WithEvents imgUSP As System.Windows.Forms.PictureBox
    Friend WithEvents imgIz As System.Windows.Forms.PictureBox
    Friend WithEvents lblIn As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblIz As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtTO As System.Windows.Forms.TextBox
    Friend WithEvents txtPR As System.Windows.Forms.TextBox
    Friend WithEvents txtPZV As System.Windows.Forms.TextBox
    Friend WithEvents txtIz As System.Windows.Forms.TextBox
    Friend WithEvents txtMat As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbPoč As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbUSP As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbTO As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbPR As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbIz As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbMat As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdJ21U As System.Windows.Forms.Button
    Friend WithEvents cmdIJITM As System.Windows.Forms.Button
    Friend WithEvents cmdE2733 As System.Windows.Forms.Button
    Friend WithEvents cmdgF As System.Windows.Forms.Button
    Friend WithEvents cmdgF1 As System.Windows.Forms.Button
    Friend WithEvents cmdIJIT As System.Windows.Forms.Button
    Friend WithEvents cmdgG As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Bar As System.Windows.Forms.ProgressBar
End Class
