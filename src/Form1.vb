' Form1 holds four parallel sets of public arrays: HICI, CUMA, CMRTS and PAZAR. Each set has 33
' integers for hour, minute and order, 33 each of masked text boxes, combo boxes and name labels,
' two 7-element label arrays and one group box. These sit beside the designer's paired buttons and
' text boxes, link labels and tooltip. The constructor runs InitializeComponent, and Dispose
' releases the component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are declared WithEvents so event handlers in any part of the partial class
    ''' can attach with Handles clauses; each field stays Nothing until something assigns it.
    ''' </summary>
    Friend WithEvents But18 As System.Windows.Forms.Button
    Friend WithEvents TextB18 As System.Windows.Forms.TextBox
    Friend WithEvents But12 As System.Windows.Forms.Button
    Friend WithEvents TextB12 As System.Windows.Forms.TextBox
    Friend WithEvents But6 As System.Windows.Forms.Button
    Friend WithEvents TextB6 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents But19 As System.Windows.Forms.Button
    Friend WithEvents TextB19 As System.Windows.Forms.TextBox
    Friend WithEvents But20 As System.Windows.Forms.Button
    Friend WithEvents TextB20 As System.Windows.Forms.TextBox
    Friend WithEvents But21 As System.Windows.Forms.Button
    Friend WithEvents TextB21 As System.Windows.Forms.TextBox
    Friend WithEvents But22 As System.Windows.Forms.Button
    Friend WithEvents TextB22 As System.Windows.Forms.TextBox
    Friend WithEvents But23 As System.Windows.Forms.Button
    Friend WithEvents TextB23 As System.Windows.Forms.TextBox
    Friend WithEvents But24 As System.Windows.Forms.Button
    Friend WithEvents TextB24 As System.Windows.Forms.TextBox
    Friend WithEvents But30 As System.Windows.Forms.Button
    Friend WithEvents TextB30 As System.Windows.Forms.TextBox
    Friend WithEvents But29 As System.Windows.Forms.Button
    Friend WithEvents TextB29 As System.Windows.Forms.TextBox
    Friend WithEvents But28 As System.Windows.Forms.Button
    Friend WithEvents TextB28 As System.Windows.Forms.TextBox
    Friend WithEvents But27 As System.Windows.Forms.Button
    Friend WithEvents TextB27 As System.Windows.Forms.TextBox
    Friend WithEvents But26 As System.Windows.Forms.Button
    Friend WithEvents TextB26 As System.Windows.Forms.TextBox
    Friend WithEvents But25 As System.Windows.Forms.Button
    Friend WithEvents TextB25 As System.Windows.Forms.TextBox
    Friend WithEvents But33 As System.Windows.Forms.Button
    Friend WithEvents TextB33 As System.Windows.Forms.TextBox
    Friend WithEvents But32 As System.Windows.Forms.Button
    Friend WithEvents TextB32 As System.Windows.Forms.TextBox
    Friend WithEvents But31 As System.Windows.Forms.Button
    Friend WithEvents TextB31 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents But34 As System.Windows.Forms.Button
    Friend WithEvents TextB34 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' A bound of 32 in Visual Basic gives 33 elements, indices 0 through 32. Declaring an array of
    ''' controls creates no controls: every slot of HICI_SAAT_MTB, HICI_ANONS and LBL_HICI_NAME
    ''' holds Nothing until code fills it.
    ''' </summary>
    Public HICI_SAAT(32) As Integer
    Public HICI_DAK(32) As Integer
    Public HICI_ANONS_SIRA(32) As Integer
    Public HICI_SAAT_MTB(32) As System.Windows.Forms.MaskedTextBox
    Public HICI_ANONS(32) As System.Windows.Forms.ComboBox
    Public LBL_HICI_NAME(32) As System.Windows.Forms.Label
    ''' <summary>
    ''' A bound of 6 gives 7 labels per array, indices 0 through 6.
    ''' </summary>
    Public H_SAAT(6) As System.Windows.Forms.Label
    Public H_ANONS(6) As System.Windows.Forms.Label
    Public HICI_GROUPBOX As GroupBox

    ''' <summary>
    ''' The CUMA set copies the HICI shape exactly, so the same index and size rules apply to it.
    ''' </summary>
    Public CUMA_SAAT(32) As Integer
    Public CUMA_DAK(32) As Integer
    Public CUMA_ANONS_SIRA(32) As Integer
    Public CUMA_SAAT_MTB(32) As System.Windows.Forms.MaskedTextBox
    Public CUMA_ANONS(32) As System.Windows.Forms.ComboBox
    Public LBL_CUMA_NAME(32) As System.Windows.Forms.Label
    Public C_SAAT(6) As System.Windows.Forms.Label
    Public C_ANONS(6) As System.Windows.Forms.Label
    Public CUMA_GROUPBOX As GroupBox

    ''' <summary>
    ''' The CMRTS set has the same 33-slot and 7-slot sizes as the two sets above.
    ''' </summary>
    Public CMRTS_SAAT(32) As Integer
    Public CMRTS_DAK(32) As Integer
    Public CMRTS_ANONS_SIRA(32) As Integer
    Public CMRTS_SAAT_MTB(32) As System.Windows.Forms.MaskedTextBox
    Public CMRTS_ANONS(32) As System.Windows.Forms.ComboBox
    Public LBL_CMRTS_NAME(32) As System.Windows.Forms.Label
    Public CT_SAAT(6) As System.Windows.Forms.Label
    Public CT_ANONS(6) As System.Windows.Forms.Label
    Public CMRTS_GROUPBOX As GroupBox

    ''' <summary>
    ''' The PAZAR set completes four sets of identical sizes, so an index valid for one set is valid
    ''' for all of them.
    ''' </summary>
    Public PAZAR_SAAT(32) As Integer
    Public PAZAR_DAK(32) As Integer
    Public PAZAR_ANONS_SIRA(32) As Integer
    Public PAZAR_SAAT_MTB(32) As System.Windows.Forms.MaskedTextBox
    Public PAZAR_ANONS(32) As System.Windows.Forms.ComboBox
    Public LBL_PAZAR_NAME(32) As System.Windows.Forms.Label
    Public P_SAAT(6) As System.Windows.Forms.Label
    Public P_ANONS(6) As System.Windows.Forms.Label
    Public PAZAR_GROUPBOX As GroupBox

    ''' <summary>
    ''' These two labels stand alone rather than in arrays and are Nothing until assigned.
    ''' </summary>
    Public P_TATIL As Label
    Public CT_TATIL As Label

    ''' <summary>
    ''' A bound of 4 gives 5 entries, indices 0 through 4, in each of these two integer arrays.
    ''' </summary>
    Public ZIL_ADET(4) As Integer
    Public ZIL_SURE(4) As Integer

    ''' <summary>
    ''' These public layout values start at 10, 30, 30 and 25; nothing in this part of the class
    ''' changes them afterwards.
    ''' </summary>
    Public labelX As Integer = 10
    Public textBoxX As Integer = 30
    Public yPosition As Integer = 30
    Public spacing As Integer = 25
    ''' <summary>
    ''' Both counters start at 1, not 0, so index 0 of any array they address is skipped unless
    ''' something resets them.
    ''' </summary>
    Public k As Integer = 1
    Public MAN_ANONS_SIRA As Integer = 1

    ''' <summary>
    ''' Field initializers such as labelX and k run before this body, so those values are already
    ''' set when InitializeComponent executes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the component
        ' container throws.
        Try
            ' Managed components are released only when disposing is True; components is Nothing
            ' when no component was ever added to the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
