<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormPopPuP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPopPuP))
        Me.Label_Info_poppup = New System.Windows.Forms.Label()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label_Info_poppup
        '
        Me.Label_Info_poppup.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_Info_poppup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Info_poppup.Location = New System.Drawing.Point(0, 0)
        Me.Label_Info_poppup.Name = "Label_Info_poppup"
        Me.Label_Info_poppup.Size = New System.Drawing.Size(560, 94)
        Me.Label_Info_poppup.TabIndex = 0
        Me.Label_Info_poppup.Text = "IMPORTANT : La clé de « My Solar Projet » qui vous sera adressée fonctionnera uniquement sur l’ordinateur à partir duquel vous effectuez votre demande de licence. Cette licence est nominative. "
        Me.Label_Info_poppup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_OK
        '
        Me.Button_OK.Location = New System.Drawing.Point(251, 117)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(75, 23)
        Me.Button_OK.TabIndex = 1
        Me.Button_OK.Text = "OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'FormPopPuP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 152)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.Label_Info_poppup)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPopPuP"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Information"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label_Info_poppup As Label
    Friend WithEvents Button_OK As Button
End Class
