<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Name
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Name))
        Me.tbx_x = New System.Windows.Forms.TextBox()
        Me.tbx_o = New System.Windows.Forms.TextBox()
        Me.lbl_nom = New System.Windows.Forms.Label()
        Me.lbl_x = New System.Windows.Forms.Label()
        Me.lbl_o = New System.Windows.Forms.Label()
        Me.btn_go = New System.Windows.Forms.Button()
        Me.btn_back = New System.Windows.Forms.Button()
        Me.tmr_t4 = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_t1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_t2 = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_t3 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'tbx_x
        '
        Me.tbx_x.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.tbx_x.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbx_x.Location = New System.Drawing.Point(38, 40)
        Me.tbx_x.MaxLength = 20
        Me.tbx_x.Name = "tbx_x"
        Me.tbx_x.Size = New System.Drawing.Size(300, 45)
        Me.tbx_x.TabIndex = 0
        '
        'tbx_o
        '
        Me.tbx_o.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.tbx_o.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbx_o.Location = New System.Drawing.Point(38, 96)
        Me.tbx_o.MaxLength = 20
        Me.tbx_o.Name = "tbx_o"
        Me.tbx_o.Size = New System.Drawing.Size(300, 45)
        Me.tbx_o.TabIndex = 1
        '
        'lbl_nom
        '
        Me.lbl_nom.AutoSize = True
        Me.lbl_nom.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nom.Location = New System.Drawing.Point(-5, -3)
        Me.lbl_nom.Name = "lbl_nom"
        Me.lbl_nom.Size = New System.Drawing.Size(361, 31)
        Me.lbl_nom.TabIndex = 2
        Me.lbl_nom.Text = "Insérer les noms des joueurs"
        '
        'lbl_x
        '
        Me.lbl_x.AutoSize = True
        Me.lbl_x.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_x.Location = New System.Drawing.Point(0, 46)
        Me.lbl_x.Name = "lbl_x"
        Me.lbl_x.Size = New System.Drawing.Size(32, 31)
        Me.lbl_x.TabIndex = 3
        Me.lbl_x.Text = "X"
        '
        'lbl_o
        '
        Me.lbl_o.AutoSize = True
        Me.lbl_o.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_o.Location = New System.Drawing.Point(0, 102)
        Me.lbl_o.Name = "lbl_o"
        Me.lbl_o.Size = New System.Drawing.Size(35, 31)
        Me.lbl_o.TabIndex = 4
        Me.lbl_o.Text = "O"
        '
        'btn_go
        '
        Me.btn_go.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_go.Location = New System.Drawing.Point(38, 143)
        Me.btn_go.Name = "btn_go"
        Me.btn_go.Size = New System.Drawing.Size(150, 50)
        Me.btn_go.TabIndex = 5
        Me.btn_go.Text = "Aller!"
        Me.btn_go.UseVisualStyleBackColor = True
        '
        'btn_back
        '
        Me.btn_back.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_back.Location = New System.Drawing.Point(188, 143)
        Me.btn_back.Name = "btn_back"
        Me.btn_back.Size = New System.Drawing.Size(150, 50)
        Me.btn_back.TabIndex = 6
        Me.btn_back.Text = "Menu"
        Me.btn_back.UseVisualStyleBackColor = True
        '
        'tmr_t4
        '
        Me.tmr_t4.Interval = 400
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
        'Name
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 196)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_back)
        Me.Controls.Add(Me.btn_go)
        Me.Controls.Add(Me.lbl_o)
        Me.Controls.Add(Me.lbl_x)
        Me.Controls.Add(Me.lbl_nom)
        Me.Controls.Add(Me.tbx_o)
        Me.Controls.Add(Me.tbx_x)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(366, 235)
        Me.MinimumSize = New System.Drawing.Size(366, 235)
        Me.Name = "Name"
        Me.Text = "TicTacToe"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbx_x As System.Windows.Forms.TextBox
    Friend WithEvents tbx_o As System.Windows.Forms.TextBox
    Friend WithEvents lbl_nom As System.Windows.Forms.Label
    Friend WithEvents lbl_x As System.Windows.Forms.Label
    Friend WithEvents lbl_o As System.Windows.Forms.Label
    Friend WithEvents btn_go As System.Windows.Forms.Button
    Friend WithEvents btn_back As System.Windows.Forms.Button
    Friend WithEvents tmr_t4 As System.Windows.Forms.Timer
    Friend WithEvents tmr_t1 As System.Windows.Forms.Timer
    Friend WithEvents tmr_t2 As System.Windows.Forms.Timer
    Friend WithEvents tmr_t3 As System.Windows.Forms.Timer
End Class
