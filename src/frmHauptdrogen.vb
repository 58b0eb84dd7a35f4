' Declares a Windows Forms window whose entries fall into two numbered groups, 15 and 16, each
' made of check boxes and text boxes, plus a label for a client name and a panel. The class holds
' disposal of designer components, the control fields, a constructor, and form-level state that
' any method of the partial class can share. The constructor must run InitializeComponent before
' anything touches the controls, because the fields start as Nothing.
Imports System.Data.OleDb
Imports System
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHauptdrogen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' The container may never have been created, so it is checked for Nothing; during
            ' finalization (disposing False) managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs on every path, so the form's own window handle and child controls are always
            ' released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind with Handles clauses; group 15 has text boxes 4 to 11 only,
    ''' eight in all.
    ''' </summary>
    Friend WithEvents tb15_4 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_5 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_6 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_7 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_8 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_9 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_10 As System.Windows.Forms.TextBox
    Friend WithEvents tb15_11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Group 16 has text boxes 1 to 12, declared out of numeric order, so declaration order says
    ''' nothing about layout.
    ''' </summary>
    Friend WithEvents tb16_11 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_10 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_9 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_8 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_7 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_6 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_5 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_4 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_3 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_2 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_1 As System.Windows.Forms.TextBox
    Friend WithEvents tb16_12 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblNameKlient As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Check boxes run 1 to 11 for group 15 and 1 to 12 for group 16.
    ''' </summary>
    Friend WithEvents cb15_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_10 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_11 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_9 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb15_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_9 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_6 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_10 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_11 As System.Windows.Forms.CheckBox
    Friend WithEvents cb16_12 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' As a Const it is fixed at compile time and identical for every instance of the form.
    ''' </summary>
    Const SonstigesLeerText As String = "Bitte eintragen"
    ''' <summary>
    ''' Starts False on each new form instance and keeps its value across events until reassigned.
    ''' </summary>
    Dim isSonstigNull As Boolean = False
    ''' <summary>
    ''' Has no initializer, so it holds Nothing until something assigns it.
    ''' </summary>
    Dim sonstigTextMerk As String

    ''' <summary>
    ''' Calling InitializeComponent first creates the controls that the fields above refer to.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Allgemein"
#End Region

#Region "Table-Properties"
#End Region

#Region "Maske"


#End Region


End Class
