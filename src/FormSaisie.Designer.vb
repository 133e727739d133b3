<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormSaisie
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.ComboBox_langue = New System.Windows.Forms.ComboBox()
        Me.Button_Info = New System.Windows.Forms.Button()
        Me.Button_AideEnvoi = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ComboBox_langue
        '
        Me.ComboBox_langue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_langue.FormattingEnabled = True
        Me.ComboBox_langue.Items.AddRange(New Object() {"Français", "Deutsch", "English"})
        Me.ComboBox_langue.Location = New System.Drawing.Point(12, 12)
        Me.ComboBox_langue.Name = "ComboBox_langue"
        Me.ComboBox_langue.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox_langue.TabIndex = 0
        '
        'Button_Info
        '
        Me.Button_Info.Location = New System.Drawing.Point(12, 60)
        Me.Button_Info.Name = "Button_Info"
        Me.Button_Info.Size = New System.Drawing.Size(175, 23)
        Me.Button_Info.TabIndex = 1
        Me.Button_Info.Text = "Information"
        Me.Button_Info.UseVisualStyleBackColor = True
        '
        'Button_AideEnvoi
        '
        Me.Button_AideEnvoi.Location = New System.Drawing.Point(197, 60)
        Me.Button_AideEnvoi.Name = "Button_AideEnvoi"
        Me.Button_AideEnvoi.Size = New System.Drawing.Size(175, 23)
        Me.Button_AideEnvoi.TabIndex = 2
        Me.Button_AideEnvoi.Text = "Aide à l'envoi"
        Me.Button_AideEnvoi.UseVisualStyleBackColor = True
        '
        'FormSaisie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 111)
        Me.Controls.Add(Me.Button_AideEnvoi)
        Me.Controls.Add(Me.Button_Info)
        Me.Controls.Add(Me.ComboBox_langue)
        Me.Name = "FormSaisie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Demande de licence"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ComboBox_langue As ComboBox
    Friend WithEvents Button_Info As Button
    Friend WithEvents Button_AideEnvoi As Button
End Class
