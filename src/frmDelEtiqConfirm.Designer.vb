<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDelEtiqConfirm
    Inherits slBase.frmBaseDlg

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
        Me.pbMessage = New System.Windows.Forms.PictureBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.btNo = New System.Windows.Forms.Button()
        Me.btYes = New System.Windows.Forms.Button()
        Me.chkOnlyMyPoste = New System.Windows.Forms.CheckBox()
        CType(Me.pbMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbMessage
        '
        Me.pbMessage.Image = Global.Syvoza.slEtiq.My.Resources.Resources.Question
        Me.pbMessage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pbMessage.Location = New System.Drawing.Point(13, 12)
        Me.pbMessage.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pbMessage.Name = "pbMessage"
        Me.pbMessage.Size = New System.Drawing.Size(85, 69)
        Me.pbMessage.TabIndex = 6
        Me.pbMessage.TabStop = False
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.lblMessage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMessage.Location = New System.Drawing.Point(106, 12)
        Me.lblMessage.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(585, 69)
        Me.lblMessage.TabIndex = 5
        Me.lblMessage.Text = "Voulez-vous vider la liste des etiquettes colis à imprimer pour les magasins séle" & _
    "ctionnés ?"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btNo
        '
        Me.btNo.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btNo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btNo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btNo.Location = New System.Drawing.Point(389, 120)
        Me.btNo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btNo.Name = "btNo"
        Me.btNo.Size = New System.Drawing.Size(113, 32)
        Me.btNo.TabIndex = 8
        Me.btNo.Text = "Non"
        Me.btNo.UseVisualStyleBackColor = True
        '
        'btYes
        '
        Me.btYes.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btYes.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btYes.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btYes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btYes.Location = New System.Drawing.Point(225, 120)
        Me.btYes.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btYes.Name = "btYes"
        Me.btYes.Size = New System.Drawing.Size(113, 32)
        Me.btYes.TabIndex = 7
        Me.btYes.Text = "Oui"
        Me.btYes.UseVisualStyleBackColor = True
        '
        'chkOnlyMyPoste
        '
        Me.chkOnlyMyPoste.AutoSize = True
        Me.chkOnlyMyPoste.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOnlyMyPoste.Location = New System.Drawing.Point(109, 84)
        Me.chkOnlyMyPoste.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkOnlyMyPoste.Name = "chkOnlyMyPoste"
        Me.chkOnlyMyPoste.Size = New System.Drawing.Size(372, 18)
        Me.chkOnlyMyPoste.TabIndex = 9
        Me.chkOnlyMyPoste.Text = "Effacer uniquement les etiquettes crées sur mon poste"
        Me.chkOnlyMyPoste.UseVisualStyleBackColor = True
        '
        'frmDelEtiqConfirm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(691, 161)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkOnlyMyPoste)
        Me.Controls.Add(Me.pbMessage)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.btNo)
        Me.Controls.Add(Me.btYes)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmDelEtiqConfirm"
        Me.Text = "Effacement etiquettes"
        CType(Me.pbMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbMessage As System.Windows.Forms.PictureBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents btNo As System.Windows.Forms.Button
    Friend WithEvents btYes As System.Windows.Forms.Button
    Friend WithEvents chkOnlyMyPoste As System.Windows.Forms.CheckBox
End Class
