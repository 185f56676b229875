' Declares the controls of a Windows Forms window, then builds and releases them. The constructor
' runs InitializeComponent before anything else touches the controls. Dispose releases the
' components container before handing off to the base form. Most fields follow one pattern: a
' numbered panel declared next to an Xlbl label and an lbl label with the same suffix, in a B
' group and a W group of seven each. The other fields are menu items, toolbar buttons, an info
' panel with a text box and button, and a web browser.
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_rtol_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because until it does every WithEvents field below is
    ''' Nothing and any member access on one throws.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only an explicit dispose (disposing True) releases the container, and a container
            ' that was never created stays Nothing and is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is released even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The B group uses the suffixes Tol, ES, EI, max, min, Mittel and Tol2 across Panel_B1 to
    ''' Panel_B7, and the W group below repeats the same set.
    ''' </summary>
    Friend WithEvents Panel_B1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_B_Tol As System.Windows.Forms.Label
    Friend WithEvents Xlbl_B_Tol As System.Windows.Forms.Label
    Friend WithEvents Panel_B3 As System.Windows.Forms.Panel
    Friend WithEvents lbl_B_EI As System.Windows.Forms.Label
    Friend WithEvents Xlbl_B_EI As System.Windows.Forms.Label
    Friend WithEvents Panel_B2 As System.Windows.Forms.Panel
    Friend WithEvents lbl_B_ES As System.Windows.Forms.Label
    Friend WithEvents Xlbl_B_ES As System.Windows.Forms.Label
    Friend WithEvents Panel_B5 As System.Windows.Forms.Panel
    Friend WithEvents lbl_B_min As System.Windows.Forms.Label
    Friend WithEvents Xlbl_B_min As System.Windows.Forms.Label
    Friend WithEvents Panel_B4 As System.Windows.Forms.Panel
    Friend WithEvents lbl_B_max As System.Windows.Forms.Label
    Friend WithEvents Xlbl_B_max As System.Windows.Forms.Label
    Friend WithEvents Panel_B7 As System.Windows.Forms.Panel
    Friend WithEvents lbl_B_Tol2 As System.Windows.Forms.Label
    Friend WithEvents Xlbl_B_Tol2 As System.Windows.Forms.Label
    Friend WithEvents Panel_B6 As System.Windows.Forms.Panel
    Friend WithEvents lbl_B_Mittel As System.Windows.Forms.Label
    Friend WithEvents Xlbl_B_Mittel As System.Windows.Forms.Label
    Friend WithEvents Panel_Welle As System.Windows.Forms.Panel
    Friend WithEvents Panel_W7 As System.Windows.Forms.Panel
    Friend WithEvents lbl_W_Tol2 As System.Windows.Forms.Label
    Friend WithEvents Xlbl_W_Tol2 As System.Windows.Forms.Label
    Friend WithEvents Panel_W6 As System.Windows.Forms.Panel
    Friend WithEvents lbl_W_Mittel As System.Windows.Forms.Label
    Friend WithEvents Xlbl_W_Mittel As System.Windows.Forms.Label
    Friend WithEvents Panel_W5 As System.Windows.Forms.Panel
    Friend WithEvents lbl_W_min As System.Windows.Forms.Label
    Friend WithEvents Xlbl_W_min As System.Windows.Forms.Label
    Friend WithEvents Panel_W4 As System.Windows.Forms.Panel
    Friend WithEvents lbl_W_max As System.Windows.Forms.Label
    Friend WithEvents Xlbl_W_max As System.Windows.Forms.Label
    Friend WithEvents Panel_W3 As System.Windows.Forms.Panel
    Friend WithEvents lbl_W_ei As System.Windows.Forms.Label
    Friend WithEvents Xlbl_W_ei As System.Windows.Forms.Label
    Friend WithEvents Panel_W2 As System.Windows.Forms.Panel
    Friend WithEvents lbl_W_es As System.Windows.Forms.Label
    Friend WithEvents Xlbl_W_es As System.Windows.Forms.Label
    Friend WithEvents Panel_W1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_W_Tol As System.Windows.Forms.Label
    Friend WithEvents Xlbl_W_Tol As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the numbered panels, Panel_W is declared with two lbl labels and a head label.
    ''' </summary>
    Friend WithEvents Panel_W As System.Windows.Forms.Panel
    Friend WithEvents lbl_W_Passung As System.Windows.Forms.Label
    Friend WithEvents lbl_W_Nennmass As System.Windows.Forms.Label
    Friend WithEvents Xlbl_W_Head As System.Windows.Forms.Label
    ''' <summary>
    ''' QuickInfo and ToleranceCalc each have a menu item and a toolbar button, and WithEvents lets
    ''' Handles clauses attach one handler to both.
    ''' </summary>
    Friend WithEvents ms_Extras As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_Extras_QuickInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_QuickInfo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel_Info As System.Windows.Forms.Panel
    Friend WithEvents btn_InfoEdit As System.Windows.Forms.Button
    Friend WithEvents txt_Info As System.Windows.Forms.TextBox
    Friend WithEvents ts_ToleranceCalc As System.Windows.Forms.ToolStripButton
    Friend WithEvents ms_Extras_ToleranceCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

End Class
