<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuInicial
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenuInicial))
        Me.rbArrefRapido = New System.Windows.Forms.Button()
        Me.rbConsFrescos = New System.Windows.Forms.Button()
        Me.rbConsCongelados = New System.Windows.Forms.Button()
        Me.rbConsCongEntProduto = New System.Windows.Forms.Button()
        Me.rbCongRapida = New System.Windows.Forms.Button()
        Me.rbVidragem = New System.Windows.Forms.Button()
        Me.bClimas = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'rbArrefRapido
        '
        Me.rbArrefRapido.BackColor = System.Drawing.Color.Transparent
        Me.rbArrefRapido.BackgroundImage = CType(resources.GetObject("rbArrefRapido.BackgroundImage"), System.Drawing.Image)
        Me.rbArrefRapido.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rbArrefRapido.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbArrefRapido.ForeColor = System.Drawing.Color.Black
        Me.rbArrefRapido.Location = New System.Drawing.Point(12, 12)
        Me.rbArrefRapido.Name = "rbArrefRapido"
        Me.rbArrefRapido.Size = New System.Drawing.Size(124, 100)
        Me.rbArrefRapido.TabIndex = 1
        Me.rbArrefRapido.Text = "Túnel Arrefecimento Rápido"
        Me.rbArrefRapido.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.rbArrefRapido.UseVisualStyleBackColor = False
        '
        'rbConsFrescos
        '
        Me.rbConsFrescos.BackColor = System.Drawing.Color.Transparent
        Me.rbConsFrescos.BackgroundImage = My.Resources.Resources.button4
        Me.rbConsFrescos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rbConsFrescos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbConsFrescos.ForeColor = System.Drawing.Color.Black
        Me.rbConsFrescos.Location = New System.Drawing.Point(142, 12)
        Me.rbConsFrescos.Name = "rbConsFrescos"
        Me.rbConsFrescos.Size = New System.Drawing.Size(124, 100)
        Me.rbConsFrescos.TabIndex = 15
        Me.rbConsFrescos.Text = "Câmara Conservação Frescos"
        Me.rbConsFrescos.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.rbConsFrescos.UseVisualStyleBackColor = False
        '
        'rbConsCongelados
        '
        Me.rbConsCongelados.BackColor = System.Drawing.Color.Transparent
        Me.rbConsCongelados.BackgroundImage = CType(resources.GetObject("rbConsCongelados.BackgroundImage"), System.Drawing.Image)
        Me.rbConsCongelados.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rbConsCongelados.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbConsCongelados.ForeColor = System.Drawing.Color.Black
        Me.rbConsCongelados.Location = New System.Drawing.Point(142, 118)
        Me.rbConsCongelados.Name = "rbConsCongelados"
        Me.rbConsCongelados.Size = New System.Drawing.Size(124, 100)
        Me.rbConsCongelados.TabIndex = 20
        Me.rbConsCongelados.Text = "Câmara Conservação Congelados"
        Me.rbConsCongelados.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.rbConsCongelados.UseVisualStyleBackColor = False
        '
        'rbConsCongEntProduto
        '
        Me.rbConsCongEntProduto.BackColor = System.Drawing.Color.Transparent
        Me.rbConsCongEntProduto.BackgroundImage = CType(resources.GetObject("rbConsCongEntProduto.BackgroundImage"), System.Drawing.Image)
        Me.rbConsCongEntProduto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rbConsCongEntProduto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbConsCongEntProduto.ForeColor = System.Drawing.Color.Black
        Me.rbConsCongEntProduto.Location = New System.Drawing.Point(142, 224)
        Me.rbConsCongEntProduto.Name = "rbConsCongEntProduto"
        Me.rbConsCongEntProduto.Size = New System.Drawing.Size(124, 100)
        Me.rbConsCongEntProduto.TabIndex = 25
        Me.rbConsCongEntProduto.Text = "Câmara de Conservação de Congelados com Entrada de Produto por Congelar"
        Me.rbConsCongEntProduto.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.rbConsCongEntProduto.UseVisualStyleBackColor = False
        '
        'rbCongRapida
        '
        Me.rbCongRapida.BackColor = System.Drawing.Color.Transparent
        Me.rbCongRapida.BackgroundImage = CType(resources.GetObject("rbCongRapida.BackgroundImage"), System.Drawing.Image)
        Me.rbCongRapida.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rbCongRapida.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCongRapida.ForeColor = System.Drawing.Color.Black
        Me.rbCongRapida.Location = New System.Drawing.Point(12, 118)
        Me.rbCongRapida.Name = "rbCongRapida"
        Me.rbCongRapida.Size = New System.Drawing.Size(124, 100)
        Me.rbCongRapida.TabIndex = 5
        Me.rbCongRapida.Text = "Túnel Congelação Rápida"
        Me.rbCongRapida.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.rbCongRapida.UseVisualStyleBackColor = False
        '
        'rbVidragem
        '
        Me.rbVidragem.BackColor = System.Drawing.Color.Transparent
        Me.rbVidragem.BackgroundImage = CType(resources.GetObject("rbVidragem.BackgroundImage"), System.Drawing.Image)
        Me.rbVidragem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rbVidragem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbVidragem.ForeColor = System.Drawing.Color.Black
        Me.rbVidragem.Location = New System.Drawing.Point(12, 224)
        Me.rbVidragem.Name = "rbVidragem"
        Me.rbVidragem.Size = New System.Drawing.Size(124, 100)
        Me.rbVidragem.TabIndex = 10
        Me.rbVidragem.Text = "Túnel Vidragem"
        Me.rbVidragem.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.rbVidragem.UseVisualStyleBackColor = False
        '
        'bClimas
        '
        Me.bClimas.BackColor = System.Drawing.Color.Transparent
        Me.bClimas.BackgroundImage = My.Resources.Resources.button4
        Me.bClimas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bClimas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bClimas.ForeColor = System.Drawing.Color.Black
        Me.bClimas.Location = New System.Drawing.Point(874, 12)
        Me.bClimas.Name = "bClimas"
        Me.bClimas.Size = New System.Drawing.Size(124, 100)
        Me.bClimas.TabIndex = 30
        Me.bClimas.Text = "Climas"
        Me.bClimas.UseVisualStyleBackColor = False
        '
        'MenuInicial
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = My.Resources.Resources.MenuInicial
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(1010, 680)
        Me.ControlBox = False
        Me.Controls.Add(Me.rbVidragem)
        Me.Controls.Add(Me.bClimas)
        Me.Controls.Add(Me.rbCongRapida)
        Me.Controls.Add(Me.rbConsCongEntProduto)
        Me.Controls.Add(Me.rbArrefRapido)
        Me.Controls.Add(Me.rbConsCongelados)
        Me.Controls.Add(Me.rbConsFrescos)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MenuInicial"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rbArrefRapido As System.Windows.Forms.Button
    Friend WithEvents rbConsFrescos As System.Windows.Forms.Button
    Friend WithEvents rbConsCongelados As System.Windows.Forms.Button
    Friend WithEvents rbConsCongEntProduto As System.Windows.Forms.Button
    Friend WithEvents rbCongRapida As System.Windows.Forms.Button
    Friend WithEvents rbVidragem As System.Windows.Forms.Button
    Friend WithEvents bClimas As System.Windows.Forms.Button
End Class
