<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BSQueryTextBox
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel4 = New NorlaVo.BSPanel(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextEdit1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New NorlaVo.BSPanel(Me.components)
        Me.Panel3 = New NorlaVo.BSPanel(Me.components)
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BSBackColor = System.Drawing.Color.Transparent
        Me.Panel4.BSColorDepth = 5
        Me.Panel4.BSFrameButton = False
        Me.Panel4.BSFrameLeft = False
        Me.Panel4.BSFrameRight = False
        Me.Panel4.BSFrameTop = False
        Me.Panel4.BSIcoImage = Nothing
        Me.Panel4.BSIcoImageShow = False
        Me.Panel4.BSIsJianBian = False
        Me.Panel4.BSSegmentingLineColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Panel4.BSTextColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.TextEdit1)
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(10, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(150, 39)
        Me.Panel4.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 39)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextEdit1
        '
        Me.TextEdit1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit1.BackColor = System.Drawing.SystemColors.Control
        Me.TextEdit1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextEdit1.Location = New System.Drawing.Point(1, 12)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(149, 14)
        Me.TextEdit1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BSBackColor = System.Drawing.Color.Transparent
        Me.Panel1.BSColorDepth = 5
        Me.Panel1.BSFrameButton = False
        Me.Panel1.BSFrameLeft = False
        Me.Panel1.BSFrameRight = False
        Me.Panel1.BSFrameTop = False
        Me.Panel1.BSIcoImage = Nothing
        Me.Panel1.BSIcoImageShow = False
        Me.Panel1.BSIsJianBian = False
        Me.Panel1.BSSegmentingLineColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Panel1.BSTextColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(10, 39)
        Me.Panel1.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BSBackColor = System.Drawing.Color.Transparent
        Me.Panel3.BSColorDepth = 5
        Me.Panel3.BSFrameButton = False
        Me.Panel3.BSFrameLeft = False
        Me.Panel3.BSFrameRight = False
        Me.Panel3.BSFrameTop = False
        Me.Panel3.BSIcoImage = Nothing
        Me.Panel3.BSIcoImageShow = False
        Me.Panel3.BSIsJianBian = False
        Me.Panel3.BSSegmentingLineColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Panel3.BSTextColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(160, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(80, 39)
        Me.Panel3.TabIndex = 2
        '
        'BSQueryTextBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "BSQueryTextBox"
        Me.Size = New System.Drawing.Size(240, 39)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents Panel1 As BSPanel
    Private WithEvents Panel4 As BSPanel
    Private WithEvents TextEdit1 As System.Windows.Forms.TextBox
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Panel3 As BSPanel

End Class
