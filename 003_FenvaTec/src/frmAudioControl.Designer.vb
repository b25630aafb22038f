<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAudioControl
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAudioControl))
        Me.timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.label4 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.tbMaster = New System.Windows.Forms.TrackBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.vlblCA = New VistaControls.ThemeText.ThemedLabel()
        Me.lblPCA = New System.Windows.Forms.Label()
        Me.pkMaster = New JCS.Components.NeroBar()
        Me.pkLeft = New JCS.Components.NeroBar()
        Me.pkRight = New JCS.Components.NeroBar()
        CType(Me.tbMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'timer1
        '
        Me.timer1.Enabled = True
        Me.timer1.Interval = 1
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(103, 77)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(60, 13)
        Me.label4.TabIndex = 42
        Me.label4.Text = "Right Peak"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(8, 79)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(77, 13)
        Me.label1.TabIndex = 38
        Me.label1.Text = "Master Volume"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(103, 42)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(53, 13)
        Me.label3.TabIndex = 43
        Me.label3.Text = "Left Peak"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(103, 8)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(67, 13)
        Me.label2.TabIndex = 44
        Me.label2.Text = "Master Peak"
        '
        'tbMaster
        '
        Me.tbMaster.LargeChange = 20
        Me.tbMaster.Location = New System.Drawing.Point(24, -2)
        Me.tbMaster.Maximum = 100
        Me.tbMaster.Name = "tbMaster"
        Me.tbMaster.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbMaster.Size = New System.Drawing.Size(45, 88)
        Me.tbMaster.SmallChange = 5
        Me.tbMaster.TabIndex = 37
        Me.tbMaster.TickFrequency = 10
        Me.tbMaster.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(96, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 85)
        Me.Panel1.TabIndex = 45
        '
        'vlblCA
        '
        Me.vlblCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vlblCA.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vlblCA.Location = New System.Drawing.Point(356, 108)
        Me.vlblCA.Name = "vlblCA"
        Me.vlblCA.Padding = New System.Windows.Forms.Padding(0, 0, 6, 6)
        Me.vlblCA.Size = New System.Drawing.Size(134, 23)
        Me.vlblCA.TabIndex = 46
        Me.vlblCA.Text = "Powered by CoreAudio"
        Me.vlblCA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.vlblCA.TextAlignVertical = System.Windows.Forms.VisualStyles.VerticalAlignment.Bottom
        '
        'lblPCA
        '
        Me.lblPCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCA.AutoSize = True
        Me.lblPCA.Location = New System.Drawing.Point(367, 112)
        Me.lblPCA.Name = "lblPCA"
        Me.lblPCA.Size = New System.Drawing.Size(115, 13)
        Me.lblPCA.TabIndex = 47
        Me.lblPCA.Text = "Powered by CoreAudio"
        Me.lblPCA.Visible = False
        '
        'pkMaster
        '
        Me.pkMaster.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.pkMaster.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.pkMaster.BackColor = System.Drawing.Color.Transparent
        Me.pkMaster.Location = New System.Drawing.Point(176, 6)
        Me.pkMaster.Name = "pkMaster"
        Me.pkMaster.PercentageBasedOn = JCS.Components.NeroBar.NeroBarPercentageCalculationModes.ValueBasedOnMaximumPercentage
        Me.pkMaster.Segment2Color = System.Drawing.Color.Yellow
        Me.pkMaster.Segment2StartThreshold = 60.0R
        Me.pkMaster.Size = New System.Drawing.Size(304, 15)
        Me.pkMaster.TabIndex = 48
        Me.pkMaster.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pkLeft
        '
        Me.pkLeft.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.pkLeft.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.pkLeft.BackColor = System.Drawing.Color.Transparent
        Me.pkLeft.Location = New System.Drawing.Point(176, 40)
        Me.pkLeft.Name = "pkLeft"
        Me.pkLeft.PercentageBasedOn = JCS.Components.NeroBar.NeroBarPercentageCalculationModes.ValueBasedOnMaximumPercentage
        Me.pkLeft.Segment2Color = System.Drawing.Color.Yellow
        Me.pkLeft.Segment2StartThreshold = 60.0R
        Me.pkLeft.Size = New System.Drawing.Size(304, 15)
        Me.pkLeft.TabIndex = 49
        Me.pkLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pkRight
        '
        Me.pkRight.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.pkRight.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.pkRight.BackColor = System.Drawing.Color.Transparent
        Me.pkRight.Location = New System.Drawing.Point(176, 75)
        Me.pkRight.Name = "pkRight"
        Me.pkRight.PercentageBasedOn = JCS.Components.NeroBar.NeroBarPercentageCalculationModes.ValueBasedOnMaximumPercentage
        Me.pkRight.Segment2Color = System.Drawing.Color.Yellow
        Me.pkRight.Segment2StartThreshold = 60.0R
        Me.pkRight.Size = New System.Drawing.Size(304, 15)
        Me.pkRight.TabIndex = 50
        Me.pkRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmAudioControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(488, 129)
        Me.Controls.Add(Me.pkRight)
        Me.Controls.Add(Me.pkLeft)
        Me.Controls.Add(Me.pkMaster)
        Me.Controls.Add(Me.lblPCA)
        Me.Controls.Add(Me.vlblCA)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.tbMaster)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAudioControl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cyravo Audio Control"
        CType(Me.tbMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents timer1 As System.Windows.Forms.Timer
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents tbMaster As System.Windows.Forms.TrackBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents vlblCA As VistaControls.ThemeText.ThemedLabel
    Friend WithEvents lblPCA As System.Windows.Forms.Label
    Friend WithEvents pkMaster As JCS.Components.NeroBar
    Friend WithEvents pkLeft As JCS.Components.NeroBar
    Friend WithEvents pkRight As JCS.Components.NeroBar
End Class
