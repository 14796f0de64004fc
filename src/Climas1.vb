' Defines the Climas1 form: labels, text boxes and group boxes for compressor and motor running
' times, area and volume, plus fields holding dimensions, factors and a database path. Field
' initializers run in declaration order when the form is constructed, and then the constructor
' calls InitializeComponent.
Imports CalCamGarnotra.CalCam
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class Climas1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' Owned components are released only on an explicit Dispose, not when disposing is
            ' False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label13cl1 As System.Windows.Forms.Label
    Friend WithEvents tbTempFuncComp As System.Windows.Forms.TextBox
    Friend WithEvents Label14cl1 As System.Windows.Forms.Label
    Friend WithEvents tbFuncMotores As System.Windows.Forms.TextBox
    Friend WithEvents Paineltempconst As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16cl1 As System.Windows.Forms.Label
    Friend WithEvents tbArea As System.Windows.Forms.TextBox
    Friend WithEvents tbVolume As System.Windows.Forms.TextBox
    Friend WithEvents Label15cl1 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label

    Dim objValidar As New Validar
    Dim objCalCam As New CalCam

    Public separator As String = ""
    Public TipoSala As String = ""
    Public QS As String = ""

    Dim factor As Integer
    ''' <summary>
    ''' Declared without As, so these factors' type depends on the project's Option Infer setting.
    ''' </summary>
    Dim kn = 1.2
    Dim ks = 1.2
    Dim ko = 1.2
    Dim ke = 1.2
    Dim kc = 1.2
    Dim kt = 1.2
    Dim espiso As Double
    Dim comprimento As Double
    Dim largura As Double
    Dim altura As Double
    Dim maquinas As Double
    ''' <summary>
    ''' Uses objCalCam, so its declaration must stay above this line because initializers run top to
    ''' bottom.
    ''' </summary>
    Private path2 As String = objCalCam.AppPath() + "\calcam.mdb"
    Dim DS_dtm As System.Data.DataSet
    Dim TempoFuncComp As Decimal
    Dim TempoFuncMot As Decimal
    Dim temp_var As Boolean = False

    Dim a As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
