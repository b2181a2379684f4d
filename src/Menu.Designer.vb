<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menu))
        Me.btn_singleplayer = New System.Windows.Forms.Button()
        Me.btn_multiplayer = New System.Windows.Forms.Button()
        Me.btn_quit = New System.Windows.Forms.Button()
        Me.tmr_t1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_t2 = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_t3 = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_t4 = New System.Windows.Forms.Timer(Me.components)
        Me.btn_about = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btn_singleplayer
        '
        Me.btn_singleplayer.Location = New System.Drawing.Point(12, 14)
        Me.btn_singleplayer.Name = "btn_singleplayer"
        Me.btn_singleplayer.Size = New System.Drawing.Size(176, 50)
        Me.btn_singleplayer.TabIndex = 0
        Me.btn_singleplayer.Text = "Un Joueur"
        Me.btn_singleplayer.UseVisualStyleBackColor = True
        '
        'btn_multiplayer
        '
        Me.btn_multiplayer.Location = New System.Drawing.Point(12, 70)
        Me.btn_multiplayer.Name = "btn_multiplayer"
        Me.btn_multiplayer.Size = New System.Drawing.Size(176, 50)
        Me.btn_multiplayer.TabIndex = 1
        Me.btn_multiplayer.Text = "Deux Joueurs"
        Me.btn_multiplayer.UseVisualStyleBackColor = True
        '
        'btn_quit
        '
        Me.btn_quit.Location = New System.Drawing.Point(12, 182)
        Me.btn_quit.Name = "btn_quit"
        Me.btn_quit.Size = New System.Drawing.Size(176, 50)
        Me.btn_quit.TabIndex = 2
        Me.btn_quit.Text = "Fermer"
        Me.btn_quit.UseVisualStyleBackColor = True
        '
        'tmr_t1
        '
        Me.tmr_t1.Interval = 400
        '
        'tmr_t2
        '
        Me.tmr_t2.Interval = 400
        '
        'tmr_t3
        '
        Me.tmr_t3.Interval = 400
        '
        'tmr_t4
        '
        Me.tmr_t4.Interval = 400
        '
        'btn_about
        '
        Me.btn_about.Location = New System.Drawing.Point(12, 126)
        Me.btn_about.Name = "btn_about"
        Me.btn_about.Size = New System.Drawing.Size(176, 50)
        Me.btn_about.TabIndex = 3
        Me.btn_about.Text = "Contributions"
        Me.btn_about.UseVisualStyleBackColor = True
        '
        'Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(200, 245)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_about)
        Me.Controls.Add(Me.btn_quit)
        Me.Controls.Add(Me.btn_multiplayer)
        Me.Controls.Add(Me.btn_singleplayer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(216, 284)
        Me.MinimumSize = New System.Drawing.Size(216, 284)
        Me.Name = "Menu"
        Me.Text = "TicTacToe"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_singleplayer As System.Windows.Forms.Button
    Friend WithEvents btn_multiplayer As System.Windows.Forms.Button
    Friend WithEvents btn_quit As System.Windows.Forms.Button
    Friend WithEvents tmr_t1 As System.Windows.Forms.Timer
    Friend WithEvents tmr_t2 As System.Windows.Forms.Timer
    Friend WithEvents tmr_t3 As System.Windows.Forms.Timer
    Friend WithEvents tmr_t4 As System.Windows.Forms.Timer
    Friend WithEvents btn_about As System.Windows.Forms.Button


End Class
