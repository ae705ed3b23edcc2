<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EyoreSplash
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EyoreSplash))
        Me.tmrSplash = New System.Windows.Forms.Timer(Me.components)
        Me.lblCounter = New System.Windows.Forms.Label
        Me.tmrStop = New System.Windows.Forms.Timer(Me.components)
        Me.Copyright = New System.Windows.Forms.Label
        Me.Version = New System.Windows.Forms.Label
        Me.lblOrder = New System.Windows.Forms.LinkLabel
        Me.lblRegistered = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'tmrSplash
        '
        Me.tmrSplash.Interval = 1000
        '
        'lblCounter
        '
        Me.lblCounter.AutoSize = True
        Me.lblCounter.BackColor = System.Drawing.Color.Transparent
        Me.lblCounter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.lblCounter.Location = New System.Drawing.Point(409, 212)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(14, 15)
        Me.lblCounter.TabIndex = 4
        Me.lblCounter.Text = "0"
        '
        'tmrStop
        '
        Me.tmrStop.Interval = 1000
        '
        'Copyright
        '
        Me.Copyright.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Copyright.BackColor = System.Drawing.Color.Transparent
        Me.Copyright.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright.ForeColor = System.Drawing.Color.Black
        Me.Copyright.Location = New System.Drawing.Point(8, 212)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(174, 19)
        Me.Copyright.TabIndex = 2
        Me.Copyright.Text = "© 2008 BrataRo Labs  •"
        '
        'Version
        '
        Me.Version.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.ForeColor = System.Drawing.Color.Black
        Me.Version.Location = New System.Drawing.Point(180, 212)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(115, 19)
        Me.Version.TabIndex = 1
        Me.Version.Text = "Version {0}.{1}  •"
        '
        'lblOrder
        '
        Me.lblOrder.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lblOrder.AutoSize = True
        Me.lblOrder.BackColor = System.Drawing.Color.Transparent
        Me.lblOrder.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder.LinkArea = New System.Windows.Forms.LinkArea(7, 18)
        Me.lblOrder.Location = New System.Drawing.Point(259, 212)
        Me.lblOrder.Name = "lblOrder"
        Me.lblOrder.Size = New System.Drawing.Size(149, 19)
        Me.lblOrder.TabIndex = 3
        Me.lblOrder.TabStop = True
        Me.lblOrder.Text = "Please purchase a license"
        Me.lblOrder.UseCompatibleTextRendering = True
        Me.lblOrder.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'lblRegistered
        '
        Me.lblRegistered.AutoSize = True
        Me.lblRegistered.BackColor = System.Drawing.Color.Transparent
        Me.lblRegistered.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistered.Location = New System.Drawing.Point(258, 212)
        Me.lblRegistered.Name = "lblRegistered"
        Me.lblRegistered.Size = New System.Drawing.Size(68, 15)
        Me.lblRegistered.TabIndex = 5
        Me.lblRegistered.Text = "Registered"
        Me.lblRegistered.Visible = False
        '
        'EyoreSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(444, 238)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblRegistered)
        Me.Controls.Add(Me.Copyright)
        Me.Controls.Add(Me.lblOrder)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.lblCounter)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EyoreSplash"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tmrSplash As System.Windows.Forms.Timer
    Friend WithEvents lblCounter As System.Windows.Forms.Label
    Friend WithEvents tmrStop As System.Windows.Forms.Timer
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents Version As System.Windows.Forms.Label
    Friend WithEvents lblOrder As System.Windows.Forms.LinkLabel
    Friend WithEvents lblRegistered As System.Windows.Forms.Label
End Class
