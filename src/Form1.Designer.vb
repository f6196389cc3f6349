<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Button1 = New Button()
        Button2 = New Button()
        Button3 = New Button()
        Button4 = New Button()
        Button5 = New Button()
        Button6 = New Button()
        Button7 = New Button()
        Button8 = New Button()
        Button9 = New Button()
        Button10 = New Button()
        Button11 = New Button()
        Button12 = New Button()
        SuspendLayout()
        ' 
        ' Button1
        ' 
        Button1.Font = New Font("Segoe UI", 18F, FontStyle.Regular, GraphicsUnit.Point)
        Button1.Location = New Point(202, 643)
        Button1.Name = "Button1"
        Button1.Size = New Size(150, 75)
        Button1.TabIndex = 0
        Button1.Text = "Exit"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' Button2
        ' 
        Button2.BackColor = Color.Transparent
        Button2.Font = New Font("Segoe UI", 18F, FontStyle.Regular, GraphicsUnit.Point)
        Button2.Location = New Point(202, 25)
        Button2.Name = "Button2"
        Button2.Size = New Size(150, 75)
        Button2.TabIndex = 2
        Button2.Text = "Normal Mode"
        Button2.UseVisualStyleBackColor = False
        ' 
        ' Button3
        ' 
        Button3.Font = New Font("Segoe UI", 18F, FontStyle.Regular, GraphicsUnit.Point)
        Button3.Location = New Point(202, 272)
        Button3.Name = "Button3"
        Button3.Size = New Size(150, 75)
        Button3.TabIndex = 4
        Button3.Text = "Diagram Wiring"
        Button3.UseVisualStyleBackColor = True
        ' 
        ' Button4
        ' 
        Button4.Font = New Font("Segoe UI", 18F, FontStyle.Regular, GraphicsUnit.Point)
        Button4.Location = New Point(24, 272)
        Button4.Name = "Button4"
        Button4.Size = New Size(150, 75)
        Button4.TabIndex = 6
        Button4.Text = "Teamviewer"
        Button4.UseVisualStyleBackColor = True
        ' 
        ' Button5
        ' 
        Button5.Font = New Font("Segoe UI", 18F, FontStyle.Regular, GraphicsUnit.Point)
        Button5.Location = New Point(24, 151)
        Button5.Name = "Button5"
        Button5.Size = New Size(150, 75)
        Button5.TabIndex = 8
        Button5.Text = "PPN ON"
        Button5.UseVisualStyleBackColor = True
        ' 
        ' Button6
        ' 
        Button6.BackColor = Color.Transparent
        Button6.Font = New Font("Segoe UI", 18F, FontStyle.Regular, GraphicsUnit.Point)
        Button6.ForeColor = Color.Black
        Button6.Location = New Point(24, 25)
        Button6.Name = "Button6"
        Button6.Size = New Size(150, 75)
        Button6.TabIndex = 9
        Button6.Text = "Engineer Mode"
        Button6.UseVisualStyleBackColor = False
        ' 
        ' Button7
        ' 
        Button7.Font = New Font("Segoe UI", 18F, FontStyle.Regular, GraphicsUnit.Point)
        Button7.Location = New Point(202, 151)
        Button7.Name = "Button7"
        Button7.Size = New Size(150, 75)
        Button7.TabIndex = 10
        Button7.Text = "PPN OFF"
        Button7.UseVisualStyleBackColor = True
        ' 
        ' Button8
        ' 
        Button8.Font = New Font("Segoe UI", 18F, FontStyle.Regular, GraphicsUnit.Point)
        Button8.Location = New Point(202, 396)
        Button8.Name = "Button8"
        Button8.Size = New Size(150, 75)
        Button8.TabIndex = 11
        Button8.Text = "PIDT_MIG"
        Button8.UseVisualStyleBackColor = True
        ' 
        ' Button9
        ' 
        Button9.Font = New Font("Segoe UI", 18F, FontStyle.Regular, GraphicsUnit.Point)
        Button9.Location = New Point(24, 519)
        Button9.Name = "Button9"
        Button9.Size = New Size(150, 75)
        Button9.TabIndex = 12
        Button9.Text = "GFS"
        Button9.UseVisualStyleBackColor = True
        ' 
        ' Button10
        ' 
        Button10.Font = New Font("Segoe UI", 18F, FontStyle.Regular, GraphicsUnit.Point)
        Button10.Location = New Point(24, 396)
        Button10.Name = "Button10"
        Button10.Size = New Size(150, 75)
        Button10.TabIndex = 13
        Button10.Text = "PIDT 38.250"
        Button10.UseVisualStyleBackColor = True
        ' 
        ' Button11
        ' 
        Button11.Enabled = False
        Button11.Font = New Font("Segoe UI", 18F, FontStyle.Regular, GraphicsUnit.Point)
        Button11.Location = New Point(24, 643)
        Button11.Name = "Button11"
        Button11.Size = New Size(150, 75)
        Button11.TabIndex = 14
        Button11.Text = "USB SHARE"
        Button11.UseVisualStyleBackColor = True
        ' 
        ' Button12
        ' 
        Button12.Enabled = False
        Button12.Font = New Font("Segoe UI", 18F, FontStyle.Regular, GraphicsUnit.Point)
        Button12.Location = New Point(202, 519)
        Button12.Name = "Button12"
        Button12.Size = New Size(150, 75)
        Button12.TabIndex = 15
        Button12.Text = "VPN"
        Button12.UseVisualStyleBackColor = True
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.White
        ClientSize = New Size(384, 764)
        ControlBox = False
        Controls.Add(Button12)
        Controls.Add(Button11)
        Controls.Add(Button10)
        Controls.Add(Button9)
        Controls.Add(Button8)
        Controls.Add(Button7)
        Controls.Add(Button6)
        Controls.Add(Button5)
        Controls.Add(Button4)
        Controls.Add(Button3)
        Controls.Add(Button2)
        Controls.Add(Button1)
        Name = "Form1"
        StartPosition = FormStartPosition.Manual
        TopMost = True
        ResumeLayout(False)
    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button

End Class
