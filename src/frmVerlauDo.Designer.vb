<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVerlauDo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cb54b_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54b_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54b_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54b_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54b_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54b_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54b_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54b_8a As System.Windows.Forms.CheckBox
    Friend WithEvents cb54b_9 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54b_10 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54e_10 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54e_9 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54e_8a As System.Windows.Forms.CheckBox
    Friend WithEvents cb54e_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54e_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54e_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54e_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54e_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54e_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb54e_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd54bsetNE As System.Windows.Forms.Button
    Friend WithEvents cmd54esetNE As System.Windows.Forms.Button
    Friend WithEvents cmd54bsetE As System.Windows.Forms.Button
    Friend WithEvents cmd54esetE As System.Windows.Forms.Button
    Friend WithEvents cb55b_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb55b_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb55b_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb55b_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb55b_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb55b_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb55e_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb55e_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb55e_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb55e_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb55e_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb55e_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cmd55bsetE As System.Windows.Forms.Button
    Friend WithEvents cmd55bsetNE As System.Windows.Forms.Button
    Friend WithEvents cmd55esetE As System.Windows.Forms.Button
    Friend WithEvents cmd55esetNE As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblNameKlient As System.Windows.Forms.Label
    Friend WithEvents cmdSpaltenKopieren_2 As System.Windows.Forms.Button
    Friend WithEvents cmdSpaltenKopieren_1 As System.Windows.Forms.Button
    Friend WithEvents tb56b As System.Windows.Forms.TextBox
    Friend WithEvents tb56e As System.Windows.Forms.TextBox
    Friend WithEvents rb56b_keineHaft As System.Windows.Forms.RadioButton
    Friend WithEvents rb56e_keineHaft As System.Windows.Forms.RadioButton
    Friend WithEvents rb56b_NE As System.Windows.Forms.RadioButton
    Friend WithEvents rb56e_NE As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents combo52e As System.Windows.Forms.ComboBox
    Friend WithEvents combo49e As System.Windows.Forms.ComboBox
    Friend WithEvents combo53e_1 As System.Windows.Forms.ComboBox
    Friend WithEvents combo53e As System.Windows.Forms.ComboBox
    Friend WithEvents combo51e As System.Windows.Forms.ComboBox
    Friend WithEvents combo50e As System.Windows.Forms.ComboBox
    Friend WithEvents combo48e As System.Windows.Forms.ComboBox
    Friend WithEvents combo47e As System.Windows.Forms.ComboBox
    Friend WithEvents combo46e As System.Windows.Forms.ComboBox
    Friend WithEvents tb39b_4 As System.Windows.Forms.TextBox
    Friend WithEvents tb39b_3 As System.Windows.Forms.TextBox
    Friend WithEvents tb39b_2 As System.Windows.Forms.TextBox
    Friend WithEvents cb43b_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb43b As System.Windows.Forms.CheckBox
    Friend WithEvents cb42b As System.Windows.Forms.CheckBox
    Friend WithEvents combo49b As System.Windows.Forms.ComboBox
    Friend WithEvents combo44b As System.Windows.Forms.ComboBox
    Friend WithEvents combo53b_1 As System.Windows.Forms.ComboBox
    Friend WithEvents combo53b As System.Windows.Forms.ComboBox
    Friend WithEvents combo52b As System.Windows.Forms.ComboBox
    Friend WithEvents combo51b As System.Windows.Forms.ComboBox
    Friend WithEvents combo50b As System.Windows.Forms.ComboBox
    Friend WithEvents combo48b As System.Windows.Forms.ComboBox
    Friend WithEvents combo47b As System.Windows.Forms.ComboBox
    Friend WithEvents combo46b As System.Windows.Forms.ComboBox
    Friend WithEvents combo41b_1 As System.Windows.Forms.ComboBox
    Friend WithEvents combo41b As System.Windows.Forms.ComboBox
    Friend WithEvents combo40b As System.Windows.Forms.ComboBox
    Friend WithEvents combo39b_1 As System.Windows.Forms.ComboBox
    Friend WithEvents combo39b As System.Windows.Forms.ComboBox
    Friend WithEvents combo38b As System.Windows.Forms.ComboBox
    Friend WithEvents combo37b As System.Windows.Forms.ComboBox
    Friend WithEvents lbl39_3 As System.Windows.Forms.Label
    Friend WithEvents cb39b_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb39b_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb39b_2 As System.Windows.Forms.CheckBox
    Friend WithEvents tb39e_4 As System.Windows.Forms.TextBox
    Friend WithEvents tb39e_3 As System.Windows.Forms.TextBox
    Friend WithEvents tb39e_2 As System.Windows.Forms.TextBox
    Friend WithEvents cb43e_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb43e As System.Windows.Forms.CheckBox
    Friend WithEvents cb42e As System.Windows.Forms.CheckBox
    Friend WithEvents tb43e_1 As System.Windows.Forms.TextBox
    Friend WithEvents tb43e As System.Windows.Forms.TextBox
    Friend WithEvents tb42e As System.Windows.Forms.TextBox
    Friend WithEvents combo44e As System.Windows.Forms.ComboBox
    Friend WithEvents combo41e_1 As System.Windows.Forms.ComboBox
    Friend WithEvents combo41e As System.Windows.Forms.ComboBox
    Friend WithEvents combo40e As System.Windows.Forms.ComboBox
    Friend WithEvents combo39e As System.Windows.Forms.ComboBox
    Friend WithEvents combo38e As System.Windows.Forms.ComboBox
    Friend WithEvents combo37e As System.Windows.Forms.ComboBox
    Friend WithEvents combo39e_1 As System.Windows.Forms.ComboBox
    Friend WithEvents cb39e_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb39e_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb39e_2 As System.Windows.Forms.CheckBox
    Friend WithEvents tb43b_1 As System.Windows.Forms.TextBox
    Friend WithEvents tb43b As System.Windows.Forms.TextBox
    Friend WithEvents tb42b As System.Windows.Forms.TextBox
    Friend WithEvents lbl44 As System.Windows.Forms.Label
    Friend WithEvents lbl53_1 As System.Windows.Forms.Label
    Friend WithEvents lbl52 As System.Windows.Forms.Label
    Friend WithEvents lbl51 As System.Windows.Forms.Label
    Friend WithEvents lbl50 As System.Windows.Forms.Label
    Friend WithEvents lbl49 As System.Windows.Forms.Label
    Friend WithEvents lbl48 As System.Windows.Forms.Label
    Friend WithEvents lbl47 As System.Windows.Forms.Label
    Friend WithEvents lbl46 As System.Windows.Forms.Label
    Friend WithEvents lbl43_1 As System.Windows.Forms.Label
    Friend WithEvents lbl43 As System.Windows.Forms.Label
    Friend WithEvents lbl42 As System.Windows.Forms.Label
    Friend WithEvents lbl41_1 As System.Windows.Forms.Label
    Friend WithEvents lbl41 As System.Windows.Forms.Label
    Friend WithEvents lbl40 As System.Windows.Forms.Label
    Friend WithEvents lbl39_4 As System.Windows.Forms.Label
    Friend WithEvents lbl39_2 As System.Windows.Forms.Label
    Friend WithEvents lbl39_1 As System.Windows.Forms.Label
    Friend WithEvents lbl39 As System.Windows.Forms.Label
    Friend WithEvents lbl38 As System.Windows.Forms.Label
    Friend WithEvents lbl37 As System.Windows.Forms.Label
    Friend WithEvents lbl53 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblLupe As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
