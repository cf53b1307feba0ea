<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Alert
    Inherits DevComponents.DotNetBar.Balloon

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rInfo As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents lblMsg As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmdOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdCancel As DevComponents.DotNetBar.ButtonX
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Alert))
        Me.rInfo = New DevComponents.DotNetBar.Controls.ReflectionImage
        Me.lblMsg = New DevComponents.DotNetBar.LabelX
        Me.cmdCancel = New DevComponents.DotNetBar.ButtonX
        Me.cmdOK = New DevComponents.DotNetBar.ButtonX
        Me.SuspendLayout()
        '
        'rInfo
        '
        Me.rInfo.BackColor = System.Drawing.Color.Transparent
        Me.rInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.rInfo.Image = CType(resources.GetObject("rInfo.Image"), System.Drawing.Image)
        Me.rInfo.Location = New System.Drawing.Point(12, -7)
        Me.rInfo.Name = "rInfo"
        Me.rInfo.Size = New System.Drawing.Size(64, 100)
        Me.rInfo.TabIndex = 15
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.lblMsg.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblMsg.Location = New System.Drawing.Point(70, 12)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(292, 55)
        Me.lblMsg.TabIndex = 18
        Me.lblMsg.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lblMsg.WordWrap = True
        '
        'cmdCancel
        '
        Me.cmdCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdCancel.Location = New System.Drawing.Point(413, 2)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(24, 24)
        Me.cmdCancel.TabIndex = 19
        '
        'cmdOK
        '
        Me.cmdOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdOK.ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
        Me.cmdOK.Location = New System.Drawing.Point(392, 32)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(6)
        Me.cmdOK.Size = New System.Drawing.Size(45, 32)
        Me.cmdOK.TabIndex = 23
        Me.cmdOK.Text = "OK"
        '
        'Alert
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(449, 94)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.rInfo)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Alert"
        Me.ShowCloseButton = False
        Me.ShowInTaskbar = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TipPosition = DevComponents.DotNetBar.eTipPosition.Bottom
        Me.ResumeLayout(False)

    End Sub
End Class
