<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControlFilterGraph
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelGraph As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxGraph As System.Windows.Forms.PictureBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UserControlFilterGraph))
        Me.PanelGraph = New System.Windows.Forms.Panel()
        Me.PictureBoxGraph = New System.Windows.Forms.PictureBox()
        Me.PanelGraph.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelGraph
        '
        Me.PanelGraph.BackgroundImage = CType(resources.GetObject("PanelGraph.BackgroundImage"), System.Drawing.Image)
        Me.PanelGraph.Controls.Add(Me.PictureBoxGraph)
        Me.PanelGraph.Location = New System.Drawing.Point(24, 16)
        Me.PanelGraph.Name = "PanelGraph"
        Me.PanelGraph.Size = New System.Drawing.Size(592, 208)
        Me.PanelGraph.TabIndex = 12
        '
        'PictureBoxGraph
        '
        Me.PictureBoxGraph.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxGraph.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxGraph.Name = "PictureBoxGraph"
        Me.PictureBoxGraph.Size = New System.Drawing.Size(592, 208)
        Me.PictureBoxGraph.TabIndex = 0
        Me.PictureBoxGraph.TabStop = False
        '
        'UserControlFilterGraph
        '
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.PanelGraph)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "UserControlFilterGraph"
        Me.Size = New System.Drawing.Size(656, 264)
        Me.PanelGraph.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
