' Holds the state behind a Windows Forms calculation window: paths to two Access database files
' opened through OleDb, DataSets for lookup tables, per-face insulation defaults, intermediate
' numeric results and many Boolean flags that track input and calculation status. Field
' initializers run in declaration order before the constructor body, so every default here is in
' place once New calls InitializeComponent. Dispose then releases the designer's component
' container before the base form cleans up.
Option Strict Off
Option Explicit On 

Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CalCama
    Inherits System.Windows.Forms.Form

    Private validar As New Validar
    Private ficheiro As New Ficheiro
    Private bd As New BD
    Public separator As String = ""

    Public balanco_termico As Decimal
    Public DTCorrigido As Decimal
    ''' <summary>
    ''' This instance must stay declared above path and path_n, because their initializers call
    ''' AppPath on it and would otherwise meet a field that is still Nothing.
    ''' </summary>
    Private CalCam As New CalCam

    Dim ds_TipoProduto As New DataSet
    Dim DS_TempHumid As New DataSet
    Dim DS_Produto As New DataSet
    Dim DS_DensCarga As New DataSet
    ''' <summary>
    ''' The database file name is appended after a backslash, so AppPath is expected to return a
    ''' folder without a trailing separator.
    ''' </summary>
    Dim path As String = CalCam.AppPath() & "\Calcam.mdb"
    Dim manual As Boolean = False

    ''' <summary>
    ''' These DataSets start as Nothing, unlike the four above, so code that reads them must first
    ''' assign them.
    ''' </summary>
    Dim DS_descongelacao As DataSet
    Dim DS_dtm As DataSet
    Dim DS_gas As DataSet
    Dim DS_seleccao As DataSet
    Dim DS_servico As DataSet
    Dim DS_TipoTunel As DataSet
    Dim DS_TipoConstrucao As DataSet
    Dim DS_Isolamento As DataSet
    Dim DS_Esposicao As DataSet
    Dim DS_Orientacao As DataSet


    Public path_n As String = CalCam.AppPath() & "\cpsdbci.mdb"

    Dim tunel As Integer
    Dim VolumeInterior As Double
    Dim DtSet, DtSet2 As DataSet
    Dim entrada As Boolean = False
    Dim control As Boolean = False
    Dim testa_dtmf As Boolean = False

    Dim evap_DT_pretend, lim_inf, lim_sup, inf, sup, CTInterm, CTIntermedio As Double
    Public tb1, tb2, tb3, tb4, tb5, tb6, tb7, tb8 As Double
    Dim CTIntermediopercent As Double
    Dim tb1percent, tb2percent, tb3percent, tb4percent, tb5percent, tb6percent, tb7percent, tb8percent As Decimal
    Dim tbBalancoProv_kW_conta As Double

    Dim Entere As Boolean = False
    Dim entr As Integer = 0
    Dim evap_DT As Decimal
    Dim calculado, alhetado, gama As Boolean
    Public tbPOTEMP, tbNHUED, tbPESPTP, tbCPEMB As Double
    Public cbProdEmbalado As String = ""
    ''' <summary>
    ''' Cell colours for grids, kept as fields so every grid uses the same palette.
    ''' </summary>
    Dim CorTab As Color = System.Drawing.Color.LightCyan
    Dim CorTab2 As Color = System.Drawing.Color.SteelBlue
    Dim CorUnTab As Color = System.Drawing.Color.White

    Dim DensCarga As Double

    Dim DS_Grid2 As DataSet

    'Base de dados
    Dim MyConnection, MyConnection2, MyConnection3 As System.Data.OleDb.OleDbConnection

    'variaveis do isol
    Public TempNorte As Double = 35
    Public TempSul As Double = 35
    Public TempEste As Double = 35
    Public TempOeste As Double = 35
    Public TempTecto As Double = 35
    ''' <summary>
    ''' The floor starts at 17 while the four walls and the roof start at 35, so the floor is the
    ''' only face with a different default exterior temperature.
    ''' </summary>
    Public TempChao As Double = 17
    Public MatNorte As String = "Poliuretano - 40 kg/m3"
    Public MatSul As String = "Poliuretano - 40 kg/m3"
    Public MatEste As String = "Poliuretano - 40 kg/m3"
    Public MatOeste As String = "Poliuretano - 40 kg/m3"
    Public MatTecto As String = "Poliuretano - 40 kg/m3"
    Public MatChao As String = "Poliuretano - 40 kg/m3"
    ''' <summary>
    ''' All six faces start with the same thickness of 40 and the same material, so a calculation
    ''' run before any edit treats the room as uniformly insulated.
    ''' </summary>
    Public EspNorte As Double = 40
    Public EspSul As Double = 40
    Public EspEste As Double = 40
    Public EspOeste As Double = 40
    Public EspTecto As Double = 40
    Public EspChao As Double = 40
    Public TempExterior, Esp, Isol As Boolean
    Dim gama_old As String = ""
    Dim alhetes_old As String = ""
    Dim correction_old As String = ""
    Dim DadosGeraisleave As Boolean = False
    Dim denscargachange As Boolean = False
    Dim CalcComp As Boolean = False
    Dim CalcLarg As Boolean = False
    Dim CalcAlt As Boolean = False
    Dim denscarga_calculado As Boolean = False
    Dim nenhum As Boolean = False
    ''' <summary>
    ''' Starts at 1 so that, if it is used as a multiplier, results stay unscaled until a gas is
    ''' chosen.
    ''' </summary>
    Dim Factor_Gas As Decimal = 1
    Dim inicial As Boolean
    Dim preenque As Boolean = False
    Dim sem_isol_tudo As Boolean
    Public tabela As String
    Dim todos_os_campos As Boolean = True
    Dim PassouNoGas As Boolean = False
    Dim str_old As String = ""
    Dim DT_Pretend As String = ""
    Dim a, h, b, c As Integer
    Dim Ar, Agua, Gas As String

#Region " Código gerado pelo Windows Form Designer "

    ''' <summary>
    ''' The base constructor runs first, then InitializeComponent builds the controls, so no control
    ''' exists before that call returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Pode ser modificado utilizando o Windows Form Designer.  
    'Não o modifique com o editor de código.
    Friend WithEvents bTempExterior2 As System.Windows.Forms.Button
    Friend WithEvents bEsp2 As System.Windows.Forms.Button
    Friend WithEvents bIsol2 As System.Windows.Forms.Button
    Friend WithEvents gbOrientacao As System.Windows.Forms.GroupBox
    Friend WithEvents cbOrientacao As System.Windows.Forms.ComboBox

    'O Form substitui Dispose para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' components is only disposed on an explicit Dispose call, not during finalization,
            ' and only if it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

End Class
