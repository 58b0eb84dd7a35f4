' Declares a Windows Forms window as a partial class: its text boxes, labels, radio button,
' buttons and panel are held in Friend WithEvents fields, and it also keeps a private text
' constant and a public two-dimensional String array. The constructor calls InitializeComponent,
' and the Dispose override releases the component container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmVerlauDoKonsum
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these controls. Friend lets any code
    ''' in the same assembly reach them.
    ''' </summary>
    Friend WithEvents tb18e_13 As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_12 As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_11 As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_10 As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_9 As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_8 As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_7 As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_6 As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_5 As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_4e As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_4 As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_3 As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_2 As System.Windows.Forms.TextBox
    Friend WithEvents tb18e_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tb18b_1_1 As System.Windows.Forms.TextBox
    Friend WithEvents rb18b_1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents cmd18b_1_1setNE As System.Windows.Forms.Button
    Friend WithEvents cmd18b_1_1setE As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdSpaltenKopieren As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblNameKlient As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lblSonstiges1_leer As System.Windows.Forms.Label
    Friend WithEvents lblSonstiges2_leer As System.Windows.Forms.Label

    ''' <summary>
    ''' Private constant text "n.erh."; its only use is inside this class.
    ''' </summary>
    Private Const AlkNETextinTB As String = "n.erh."
    ''' <summary>
    ''' VB array bounds are upper indexes, so this is 6 rows (0–5) by 3 columns (0–2), giving 18
    ''' elements. Each element is Nothing until assigned, and as a public field any caller can
    ''' change it directly.
    ''' </summary>
    Public trinkmenge(5, 2) As String

    ''' <summary>
    ''' The control fields stay Nothing until InitializeComponent assigns them, so it must run
    ''' before any of them are used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Owned components are released only on an explicit dispose, and only if the container
            ' was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form still disposes even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
