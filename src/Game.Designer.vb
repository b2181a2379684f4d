<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Game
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
        Me.btn_case1 = New System.Windows.Forms.Button()
        Me.btn_case2 = New System.Windows.Forms.Button()
        Me.btn_case3 = New System.Windows.Forms.Button()
        Me.btn_case4 = New System.Windows.Forms.Button()
        Me.btn_case5 = New System.Windows.Forms.Button()
        Me.btn_case6 = New System.Windows.Forms.Button()
        Me.btn_case7 = New System.Windows.Forms.Button()
        Me.btn_case8 = New System.Windows.Forms.Button()
        Me.btn_case9 = New System.Windows.Forms.Button()
        Me.lbl_playerX = New System.Windows.Forms.Label()
        Me.lbl_playerO = New System.Windows.Forms.Label()
        Me.lbl_statut = New System.Windows.Forms.Label()
        Me.btn_singleplayer = New System.Windows.Forms.Button()
        Me.btn_multiplayer = New System.Windows.Forms.Button()
        Me.btn_back = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btn_case1
        '
        Me.btn_case1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_case1.Location = New System.Drawing.Point(12, 12)
        Me.btn_case1.Name = "btn_case1"
        Me.btn_case1.Size = New System.Drawing.Size(80, 80)
        Me.btn_case1.TabIndex = 0
        Me.btn_case1.UseVisualStyleBackColor = True
        '
        'btn_case2
        '
        Me.btn_case2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_case2.Location = New System.Drawing.Point(98, 12)
        Me.btn_case2.Name = "btn_case2"
        Me.btn_case2.Size = New System.Drawing.Size(80, 80)
        Me.btn_case2.TabIndex = 1
        Me.btn_case2.UseVisualStyleBackColor = True
        '
        'btn_case3
        '
        Me.btn_case3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_case3.Location = New System.Drawing.Point(184, 12)
        Me.btn_case3.Name = "btn_case3"
        Me.btn_case3.Size = New System.Drawing.Size(80, 80)
        Me.btn_case3.TabIndex = 2
        Me.btn_case3.UseVisualStyleBackColor = True
        '
        'btn_case4
        '
        Me.btn_case4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_case4.Location = New System.Drawing.Point(12, 98)
        Me.btn_case4.Name = "btn_case4"
        Me.btn_case4.Size = New System.Drawing.Size(80, 80)
        Me.btn_case4.TabIndex = 3
        Me.btn_case4.UseVisualStyleBackColor = True
        '
        'btn_case5
        '
        Me.btn_case5.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_case5.Location = New System.Drawing.Point(98, 98)
        Me.btn_case5.Name = "btn_case5"
        Me.btn_case5.Size = New System.Drawing.Size(80, 80)
        Me.btn_case5.TabIndex = 4
        Me.btn_case5.UseVisualStyleBackColor = True
        '
        'btn_case6
        '
        Me.btn_case6.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_case6.Location = New System.Drawing.Point(184, 98)
        Me.btn_case6.Name = "btn_case6"
        Me.btn_case6.Size = New System.Drawing.Size(80, 80)
        Me.btn_case6.TabIndex = 5
        Me.btn_case6.UseVisualStyleBackColor = True
        '
        'btn_case7
        '
        Me.btn_case7.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_case7.Location = New System.Drawing.Point(12, 184)
        Me.btn_case7.Name = "btn_case7"
        Me.btn_case7.Size = New System.Drawing.Size(80, 80)
        Me.btn_case7.TabIndex = 6
        Me.btn_case7.UseVisualStyleBackColor = True
        '
        'btn_case8
        '
        Me.btn_case8.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_case8.Location = New System.Drawing.Point(98, 184)
        Me.btn_case8.Name = "btn_case8"
        Me.btn_case8.Size = New System.Drawing.Size(80, 80)
        Me.btn_case8.TabIndex = 7
        Me.btn_case8.UseVisualStyleBackColor = True
        '
        'btn_case9
        '
        Me.btn_case9.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_case9.Location = New System.Drawing.Point(184, 184)
        Me.btn_case9.Name = "btn_case9"
        Me.btn_case9.Size = New System.Drawing.Size(80, 80)
        Me.btn_case9.TabIndex = 8
        Me.btn_case9.UseVisualStyleBackColor = True
        '
        'lbl_playerX
        '
        Me.lbl_playerX.AutoSize = True
        Me.lbl_playerX.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_playerX.Location = New System.Drawing.Point(280, 12)
        Me.lbl_playerX.Name = "lbl_playerX"
        Me.lbl_playerX.TabIndex = 9
        Me.lbl_playerX.Text = "Joueur X"
        '
        'lbl_playerO
        '
        Me.lbl_playerO.AutoSize = True
        Me.lbl_playerO.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_playerO.Location = New System.Drawing.Point(280, 44)
        Me.lbl_playerO.Name = "lbl_playerO"
        Me.lbl_playerO.TabIndex = 10
        Me.lbl_playerO.Text = "Joueur O"
        '
        'lbl_statut
        '
        Me.lbl_statut.AutoSize = True
        Me.lbl_statut.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_statut.Location = New System.Drawing.Point(12, 276)
        Me.lbl_statut.Name = "lbl_statut"
        Me.lbl_statut.TabIndex = 11
        Me.lbl_statut.Text = ""
        '
        'btn_singleplayer
        '
        Me.btn_singleplayer.Location = New System.Drawing.Point(280, 96)
        Me.btn_singleplayer.Name = "btn_singleplayer"
        Me.btn_singleplayer.Size = New System.Drawing.Size(176, 50)
        Me.btn_singleplayer.TabIndex = 12
        Me.btn_singleplayer.Text = "Un Joueur"
        Me.btn_singleplayer.UseVisualStyleBackColor = True
        '
        'btn_multiplayer
        '
        Me.btn_multiplayer.Location = New System.Drawing.Point(280, 152)
        Me.btn_multiplayer.Name = "btn_multiplayer"
        Me.btn_multiplayer.Size = New System.Drawing.Size(176, 50)
        Me.btn_multiplayer.TabIndex = 13
        Me.btn_multiplayer.Text = "Deux Joueurs"
        Me.btn_multiplayer.UseVisualStyleBackColor = True
        '
        'btn_back
        '
        Me.btn_back.Location = New System.Drawing.Point(280, 208)
        Me.btn_back.Name = "btn_back"
        Me.btn_back.Size = New System.Drawing.Size(176, 50)
        Me.btn_back.TabIndex = 14
        Me.btn_back.Text = "Menu"
        Me.btn_back.UseVisualStyleBackColor = True
        '
        'Game
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 312)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_back)
        Me.Controls.Add(Me.btn_multiplayer)
        Me.Controls.Add(Me.btn_singleplayer)
        Me.Controls.Add(Me.lbl_statut)
        Me.Controls.Add(Me.lbl_playerO)
        Me.Controls.Add(Me.lbl_playerX)
        Me.Controls.Add(Me.btn_case9)
        Me.Controls.Add(Me.btn_case8)
        Me.Controls.Add(Me.btn_case7)
        Me.Controls.Add(Me.btn_case6)
        Me.Controls.Add(Me.btn_case5)
        Me.Controls.Add(Me.btn_case4)
        Me.Controls.Add(Me.btn_case3)
        Me.Controls.Add(Me.btn_case2)
        Me.Controls.Add(Me.btn_case1)
        Me.Name = "Game"
        Me.Text = "TicTacToe"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_case1 As System.Windows.Forms.Button
    Friend WithEvents btn_case2 As System.Windows.Forms.Button
    Friend WithEvents btn_case3 As System.Windows.Forms.Button
    Friend WithEvents btn_case4 As System.Windows.Forms.Button
    Friend WithEvents btn_case5 As System.Windows.Forms.Button
    Friend WithEvents btn_case6 As System.Windows.Forms.Button
    Friend WithEvents btn_case7 As System.Windows.Forms.Button
    Friend WithEvents btn_case8 As System.Windows.Forms.Button
    Friend WithEvents btn_case9 As System.Windows.Forms.Button
    Friend WithEvents lbl_playerX As System.Windows.Forms.Label
    Friend WithEvents lbl_playerO As System.Windows.Forms.Label
    Friend WithEvents lbl_statut As System.Windows.Forms.Label
    Friend WithEvents btn_singleplayer As System.Windows.Forms.Button
    Friend WithEvents btn_multiplayer As System.Windows.Forms.Button
    Friend WithEvents btn_back As System.Windows.Forms.Button
End Class
