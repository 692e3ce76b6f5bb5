<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Leiste
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Leiste))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_pb = New System.Windows.Forms.FlowLayoutPanel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.playtime = New System.Windows.Forms.Label()
        Me.playing = New System.Windows.Forms.Label()
        Me.live = New System.Windows.Forms.Label()
        Me.Panel_pb.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Panel_pb
        '
        Me.Panel_pb.Controls.Add(Me.ProgressBar1)
        Me.Panel_pb.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_pb.FlowDirection = System.Windows.Forms.FlowDirection.BottomUp
        Me.Panel_pb.Location = New System.Drawing.Point(0, 0)
        Me.Panel_pb.Name = "Panel_pb"
        Me.Panel_pb.Size = New System.Drawing.Size(863, 18)
        Me.Panel_pb.TabIndex = 6
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 5)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(805, 10)
        Me.ProgressBar1.TabIndex = 0
        '
        'playtime
        '
        Me.playtime.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.playtime.AutoSize = False
        Me.playtime.Font = New System.Drawing.Font("Segoe Script", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playtime.ForeColor = System.Drawing.Color.White
        Me.playtime.Location = New System.Drawing.Point(303, 38)
        Me.playtime.Name = "playtime"
        Me.playtime.Size = New System.Drawing.Size(162, 20)
        Me.playtime.TabIndex = 8
        Me.playtime.Text = "00:00:00 / 00:00:00"
        Me.playtime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'playing
        '
        Me.playing.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.playing.AutoSize = False
        Me.playing.Font = New System.Drawing.Font("Segoe Script", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playing.ForeColor = System.Drawing.Color.White
        Me.playing.Location = New System.Drawing.Point(340, 18)
        Me.playing.Name = "playing"
        Me.playing.Size = New System.Drawing.Size(90, 20)
        Me.playing.TabIndex = 7
        Me.playing.Text = "Jetzt Läuft:"
        Me.playing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'live
        '
        Me.live.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.live.AutoSize = True
        Me.live.Font = New System.Drawing.Font("Segoe Script", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.live.ForeColor = System.Drawing.Color.Green
        Me.live.Location = New System.Drawing.Point(364, 3)
        Me.live.Name = "live"
        Me.live.Size = New System.Drawing.Size(40, 20)
        Me.live.TabIndex = 9
        Me.live.Text = "LIVE"
        Me.live.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.live.Visible = False
        '
        'Leiste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(863, 61)
        Me.ControlBox = False
        Me.Controls.Add(Me.live)
        Me.Controls.Add(Me.playtime)
        Me.Controls.Add(Me.playing)
        Me.Controls.Add(Me.Panel_pb)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Leiste"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Leiste"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel_pb.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel_pb As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents playtime As System.Windows.Forms.Label
    Friend WithEvents playing As System.Windows.Forms.Label
    Friend WithEvents live As System.Windows.Forms.Label
End Class
