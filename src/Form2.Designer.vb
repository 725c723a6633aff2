<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.comBTN = New System.Windows.Forms.Button()
        Me.orgBTN = New System.Windows.Forms.Button()
        Me.govBTN = New System.Windows.Forms.Button()
        Me.netBTN = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(153, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(483, 82)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Portal Jumper"
        '
        'comBTN
        '
        Me.comBTN.Location = New System.Drawing.Point(64, 208)
        Me.comBTN.Name = "comBTN"
        Me.comBTN.Size = New System.Drawing.Size(89, 42)
        Me.comBTN.TabIndex = 1
        Me.comBTN.Text = ".com"
        Me.comBTN.UseVisualStyleBackColor = True
        '
        'orgBTN
        '
        Me.orgBTN.Location = New System.Drawing.Point(455, 208)
        Me.orgBTN.Name = "orgBTN"
        Me.orgBTN.Size = New System.Drawing.Size(89, 42)
        Me.orgBTN.TabIndex = 5
        Me.orgBTN.Text = ".org"
        Me.orgBTN.UseVisualStyleBackColor = True
        '
        'govBTN
        '
        Me.govBTN.Location = New System.Drawing.Point(260, 208)
        Me.govBTN.Name = "govBTN"
        Me.govBTN.Size = New System.Drawing.Size(89, 42)
        Me.govBTN.TabIndex = 6
        Me.govBTN.Text = ".gov"
        Me.govBTN.UseVisualStyleBackColor = True
        '
        'netBTN
        '
        Me.netBTN.Location = New System.Drawing.Point(633, 208)
        Me.netBTN.Name = "netBTN"
        Me.netBTN.Size = New System.Drawing.Size(89, 42)
        Me.netBTN.TabIndex = 7
        Me.netBTN.Text = ".net"
        Me.netBTN.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.netBTN)
        Me.Controls.Add(Me.govBTN)
        Me.Controls.Add(Me.orgBTN)
        Me.Controls.Add(Me.comBTN)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents comBTN As Button
    Friend WithEvents orgBTN As Button
    Friend WithEvents govBTN As Button
    Friend WithEvents netBTN As Button
End Class
