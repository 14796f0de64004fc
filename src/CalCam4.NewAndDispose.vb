Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class CalCam4
    Inherits System.Windows.Forms.Form

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only on explicit disposal; components is Nothing when the designer added none.
            If disposing AndAlso Not (components Is Nothing) Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is released even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

#End Region

    Private calcam As New CalCam
    Private validar As New Validar
    Private bd As New BD
    ''' <summary>
    ''' Initializers run in declaration order, so calcam must stay declared above these paths.
    ''' </summary>
    Private path As String = calcam.AppPath() + "\Calcam.mdb"
    Private path_n As String = calcam.AppPath() + "\cpsdbci.mdb"
    Private entrada As Boolean = False
    Private DtSet_n As New DataSet
    Private margem_change As Boolean = False
    Private foradosvalores As Boolean = False

End Class
