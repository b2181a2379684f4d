<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class credits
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(credits))
        Me.tmr_t4 = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_t1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_t2 = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_t3 = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_createur = New System.Windows.Forms.Label()
        Me.lbl_aide1 = New System.Windows.Forms.Label()
        Me.lbl_aide2 = New System.Windows.Forms.Label()
        Me.btn_exit = New System.Windows.Forms.Button()
        Me.lbl_aide3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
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
        'lbl_createur
        '
        Me.lbl_createur.AutoSize = True
        Me.lbl_createur.Font = New System.Drawing.Font("Ravie", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_createur.Location = New System.Drawing.Point(22, 20)
        Me.lbl_createur.Name = "lbl_createur"
        Me.lbl_createur.Size = New System.Drawing.Size(741, 54)
        Me.lbl_createur.TabIndex = 0
        Me.lbl_createur.Text = "Créateur : Julien Lemoine"
        '
        'lbl_aide1
        '
        Me.lbl_aide1.AutoSize = True
        Me.lbl_aide1.Font = New System.Drawing.Font("Ravie", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_aide1.Location = New System.Drawing.Point(151, 85)
        Me.lbl_aide1.Name = "lbl_aide1"
        Me.lbl_aide1.Size = New System.Drawing.Size(519, 54)
        Me.lbl_aide1.TabIndex = 1
        Me.lbl_aide1.Text = "Aide : Sam Bernard"
        '
        'lbl_aide2
        '
        Me.lbl_aide2.AutoSize = True
        Me.lbl_aide2.Font = New System.Drawing.Font("Ravie", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_aide2.Location = New System.Drawing.Point(316, 153)
        Me.lbl_aide2.Name = "lbl_aide2"
        Me.lbl_aide2.Size = New System.Drawing.Size(394, 54)
        Me.lbl_aide2.TabIndex = 2
        Me.lbl_aide2.Text = "Léo Gagnon"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(12, 239)
        Me.btn_exit.MinimumSize = New System.Drawing.Size(102, 44)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(102, 44)
        Me.btn_exit.TabIndex = 3
        Me.btn_exit.Text = "Retour"
        Me.btn_exit.UseVisualStyleBackColor = True
        '
        'lbl_aide3
        '
        Me.lbl_aide3.AutoSize = True
        Me.lbl_aide3.Font = New System.Drawing.Font("Ravie", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_aide3.Location = New System.Drawing.Point(316, 218)
        Me.lbl_aide3.Name = "lbl_aide3"
        Me.lbl_aide3.Size = New System.Drawing.Size(311, 54)
        Me.lbl_aide3.TabIndex = 4
        Me.lbl_aide3.Text = "Nina Roy"
        '
        'credits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(767, 295)
        Me.Controls.Add(Me.lbl_aide3)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.lbl_aide2)
        Me.Controls.Add(Me.lbl_aide1)
        Me.Controls.Add(Me.lbl_createur)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "credits"
        Me.Text = "Tic Tac Toe"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tmr_t4 As System.Windows.Forms.Timer
    Friend WithEvents tmr_t1 As System.Windows.Forms.Timer
    Friend WithEvents tmr_t2 As System.Windows.Forms.Timer
    Friend WithEvents tmr_t3 As System.Windows.Forms.Timer
    Friend WithEvents lbl_createur As System.Windows.Forms.Label
    Friend WithEvents lbl_aide1 As System.Windows.Forms.Label
    Friend WithEvents lbl_aide2 As System.Windows.Forms.Label
    Friend WithEvents btn_exit As System.Windows.Forms.Button
    Friend WithEvents lbl_aide3 As System.Windows.Forms.Label
End Class
