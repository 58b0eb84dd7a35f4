<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBetr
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

    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents combo24 As System.Windows.Forms.ComboBox
    Friend WithEvents combo25 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_16 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_15 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_14 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_13 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_12 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_11 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_10 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_9 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_17 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_18 As System.Windows.Forms.CheckBox
    Friend WithEvents cb81_19 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_9 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_16 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_15 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_14 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_13 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_12 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_11 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_10 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_32 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_31 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_30 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_29 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_28 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_27 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_26 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_25 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_24 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_23 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_22 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_21 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_20 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_19 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_18 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_17 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_39 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_38 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_37 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_36 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_35 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_34 As System.Windows.Forms.CheckBox
    Friend WithEvents cb82_33 As System.Windows.Forms.CheckBox
    Friend WithEvents cmdVerlaudoKonsum As System.Windows.Forms.Button
    Friend WithEvents cmdHauptdrogen As System.Windows.Forms.Button
    Friend WithEvents cmdVorerfahrung As System.Windows.Forms.Button
    Friend WithEvents cmdVerlaudo As System.Windows.Forms.Button
    Friend WithEvents cmdVerlauDoGesundheit As System.Windows.Forms.Button
    Friend WithEvents cmdBetrEnd As System.Windows.Forms.Button
    Friend WithEvents cmdBetrZeitraumVerändern As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmd80setNE As System.Windows.Forms.Button
    Friend WithEvents cmd80setE As System.Windows.Forms.Button
    Friend WithEvents cmd81setE As System.Windows.Forms.Button
    Friend WithEvents cmd81setNE As System.Windows.Forms.Button
    Friend WithEvents cmd82setE As System.Windows.Forms.Button
    Friend WithEvents cmd82setNE As System.Windows.Forms.Button
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents cmdHauptDrogenGS As System.Windows.Forms.Button
    Friend WithEvents cmdVerlaudoKonsumGS As System.Windows.Forms.Button
    Friend WithEvents cmdDiagnose As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
End Class
