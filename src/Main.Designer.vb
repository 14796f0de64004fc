Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.TopMenu = New System.Windows.Forms.MenuStrip
        Me.MenuFicheiro = New System.Windows.Forms.ToolStripMenuItem
        Me.LogOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LínguaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PortuguêsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InglêsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EspanholToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlemãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Combo10 = New System.Windows.Forms.ComboBox
        Me.Version = New System.Windows.Forms.Label
        Me.Version1 = New System.Windows.Forms.Label
        Me.MainLabel1 = New System.Windows.Forms.Label
        Me.TopMenu.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TopMenu
        '
        Me.TopMenu.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.TopMenu, "TopMenu")
        Me.TopMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuFicheiro, Me.LínguaToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.TopMenu.Name = "TopMenu"
        '
        'MenuFicheiro
        '
        Me.MenuFicheiro.BackColor = System.Drawing.Color.Transparent
        Me.MenuFicheiro.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogOutToolStripMenuItem, Me.SairToolStripMenuItem})
        resources.ApplyResources(Me.MenuFicheiro, "MenuFicheiro")
        Me.MenuFicheiro.ForeColor = System.Drawing.Color.Black
        Me.MenuFicheiro.Name = "MenuFicheiro"
        '
        'LogOutToolStripMenuItem
        '
        Me.LogOutToolStripMenuItem.Name = "LogOutToolStripMenuItem"
        resources.ApplyResources(Me.LogOutToolStripMenuItem, "LogOutToolStripMenuItem")
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        resources.ApplyResources(Me.SairToolStripMenuItem, "SairToolStripMenuItem")
        '
        'LínguaToolStripMenuItem
        '
        Me.LínguaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PortuguêsToolStripMenuItem, Me.InglêsToolStripMenuItem, Me.EspanholToolStripMenuItem, Me.AlemãoToolStripMenuItem})
        Me.LínguaToolStripMenuItem.Name = "LínguaToolStripMenuItem"
        resources.ApplyResources(Me.LínguaToolStripMenuItem, "LínguaToolStripMenuItem")
        '
        'PortuguêsToolStripMenuItem
        '
        Me.PortuguêsToolStripMenuItem.Name = "PortuguêsToolStripMenuItem"
        resources.ApplyResources(Me.PortuguêsToolStripMenuItem, "PortuguêsToolStripMenuItem")
        '
        'InglêsToolStripMenuItem
        '
        Me.InglêsToolStripMenuItem.Name = "InglêsToolStripMenuItem"
        resources.ApplyResources(Me.InglêsToolStripMenuItem, "InglêsToolStripMenuItem")
        '
        'EspanholToolStripMenuItem
        '
        Me.EspanholToolStripMenuItem.Name = "EspanholToolStripMenuItem"
        resources.ApplyResources(Me.EspanholToolStripMenuItem, "EspanholToolStripMenuItem")
        '
        'AlemãoToolStripMenuItem
        '
        Me.AlemãoToolStripMenuItem.Name = "AlemãoToolStripMenuItem"
        resources.ApplyResources(Me.AlemãoToolStripMenuItem, "AlemãoToolStripMenuItem")
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.AboutToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        resources.ApplyResources(Me.StatusStrip, "StatusStrip")
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusStrip.SizingGrip = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        '
        'Combo10
        '
        resources.ApplyResources(Me.Combo10, "Combo10")
        Me.Combo10.FormattingEnabled = True
        Me.Combo10.Name = "Combo10"
        '
        'Version
        '
        resources.ApplyResources(Me.Version, "Version")
        Me.Version.BackColor = System.Drawing.Color.AliceBlue
        Me.Version.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Version.Name = "Version"
        '
        'Version1
        '
        Me.Version1.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Version1, "Version1")
        Me.Version1.Name = "Version1"
        '
        'MainLabel1
        '
        resources.ApplyResources(Me.MainLabel1, "MainLabel1")
        Me.MainLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainLabel1.ForeColor = System.Drawing.Color.White
        Me.MainLabel1.Name = "MainLabel1"
        '
        'Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.MainLabel1)
        Me.Controls.Add(Me.Version1)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.TopMenu)
        Me.Controls.Add(Me.Combo10)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.IsMdiContainer = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Main"
        Me.TopMost = True
        Me.TopMenu.ResumeLayout(False)
        Me.TopMenu.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuFicheiro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents TopMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents Combo10 As System.Windows.Forms.ComboBox
    Friend WithEvents LogOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Version As System.Windows.Forms.Label
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Version1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MainLabel1 As System.Windows.Forms.Label
    Friend WithEvents LínguaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortuguêsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InglêsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EspanholToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlemãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem


End Class
