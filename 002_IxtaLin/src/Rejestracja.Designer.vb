<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rejestracja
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rejestracja))
        Me.firma_register_name = New System.Windows.Forms.TextBox()
        Me.firma_register_adres1 = New System.Windows.Forms.TextBox()
        Me.firma_register_adres2 = New System.Windows.Forms.TextBox()
        Me.firma_register_user = New System.Windows.Forms.TextBox()
        Me.firma_name = New System.Windows.Forms.Label()
        Me.firma_adres1 = New System.Windows.Forms.Label()
        Me.firma_adres2 = New System.Windows.Forms.Label()
        Me.firma_username = New System.Windows.Forms.Label()
        Me.firma_email = New System.Windows.Forms.Label()
        Me.firma_register_email = New System.Windows.Forms.TextBox()
        Me.firma_register_cancel = New System.Windows.Forms.Button()
        Me.firma_register = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.firma_register_pass = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'firma_register_name
        '
        resources.ApplyResources(Me.firma_register_name, "firma_register_name")
        Me.firma_register_name.BackColor = System.Drawing.Color.LightGray
        Me.firma_register_name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.firma_register_name.Name = "firma_register_name"
        '
        'firma_register_adres1
        '
        resources.ApplyResources(Me.firma_register_adres1, "firma_register_adres1")
        Me.firma_register_adres1.BackColor = System.Drawing.Color.LightGray
        Me.firma_register_adres1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.firma_register_adres1.Name = "firma_register_adres1"
        '
        'firma_register_adres2
        '
        resources.ApplyResources(Me.firma_register_adres2, "firma_register_adres2")
        Me.firma_register_adres2.BackColor = System.Drawing.Color.LightGray
        Me.firma_register_adres2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.firma_register_adres2.Name = "firma_register_adres2"
        '
        'firma_register_user
        '
        resources.ApplyResources(Me.firma_register_user, "firma_register_user")
        Me.firma_register_user.BackColor = System.Drawing.Color.LightGray
        Me.firma_register_user.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.firma_register_user.Name = "firma_register_user"
        '
        'firma_name
        '
        resources.ApplyResources(Me.firma_name, "firma_name")
        Me.firma_name.BackColor = System.Drawing.Color.Transparent
        Me.firma_name.ForeColor = System.Drawing.Color.White
        Me.firma_name.Name = "firma_name"
        '
        'firma_adres1
        '
        resources.ApplyResources(Me.firma_adres1, "firma_adres1")
        Me.firma_adres1.BackColor = System.Drawing.Color.Transparent
        Me.firma_adres1.ForeColor = System.Drawing.Color.White
        Me.firma_adres1.Name = "firma_adres1"
        '
        'firma_adres2
        '
        resources.ApplyResources(Me.firma_adres2, "firma_adres2")
        Me.firma_adres2.BackColor = System.Drawing.Color.Transparent
        Me.firma_adres2.ForeColor = System.Drawing.Color.White
        Me.firma_adres2.Name = "firma_adres2"
        '
        'firma_username
        '
        resources.ApplyResources(Me.firma_username, "firma_username")
        Me.firma_username.BackColor = System.Drawing.Color.Transparent
        Me.firma_username.ForeColor = System.Drawing.Color.White
        Me.firma_username.Name = "firma_username"
        '
        'firma_email
        '
        resources.ApplyResources(Me.firma_email, "firma_email")
        Me.firma_email.BackColor = System.Drawing.Color.Transparent
        Me.firma_email.ForeColor = System.Drawing.Color.White
        Me.firma_email.Name = "firma_email"
        '
        'firma_register_email
        '
        resources.ApplyResources(Me.firma_register_email, "firma_register_email")
        Me.firma_register_email.BackColor = System.Drawing.Color.LightGray
        Me.firma_register_email.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.firma_register_email.Name = "firma_register_email"
        '
        'firma_register_cancel
        '
        resources.ApplyResources(Me.firma_register_cancel, "firma_register_cancel")
        Me.firma_register_cancel.BackColor = System.Drawing.Color.Gainsboro
        Me.firma_register_cancel.Name = "firma_register_cancel"
        Me.firma_register_cancel.UseVisualStyleBackColor = False
        '
        'firma_register
        '
        resources.ApplyResources(Me.firma_register, "firma_register")
        Me.firma_register.BackColor = System.Drawing.Color.Gainsboro
        Me.firma_register.Name = "firma_register"
        Me.firma_register.UseVisualStyleBackColor = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'firma_register_pass
        '
        resources.ApplyResources(Me.firma_register_pass, "firma_register_pass")
        Me.firma_register_pass.BackColor = System.Drawing.Color.LightGray
        Me.firma_register_pass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.firma_register_pass.Name = "firma_register_pass"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'rejestracja
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.firma_register_pass)
        Me.Controls.Add(Me.firma_register)
        Me.Controls.Add(Me.firma_register_cancel)
        Me.Controls.Add(Me.firma_email)
        Me.Controls.Add(Me.firma_register_email)
        Me.Controls.Add(Me.firma_username)
        Me.Controls.Add(Me.firma_adres2)
        Me.Controls.Add(Me.firma_adres1)
        Me.Controls.Add(Me.firma_name)
        Me.Controls.Add(Me.firma_register_user)
        Me.Controls.Add(Me.firma_register_adres2)
        Me.Controls.Add(Me.firma_register_adres1)
        Me.Controls.Add(Me.firma_register_name)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "rejestracja"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents firma_register_name As System.Windows.Forms.TextBox
    Friend WithEvents firma_register_adres1 As System.Windows.Forms.TextBox
    Friend WithEvents firma_register_adres2 As System.Windows.Forms.TextBox
    Friend WithEvents firma_register_user As System.Windows.Forms.TextBox
    Friend WithEvents firma_name As System.Windows.Forms.Label
    Friend WithEvents firma_adres1 As System.Windows.Forms.Label
    Friend WithEvents firma_adres2 As System.Windows.Forms.Label
    Friend WithEvents firma_username As System.Windows.Forms.Label
    Friend WithEvents firma_email As System.Windows.Forms.Label
    Friend WithEvents firma_register_email As System.Windows.Forms.TextBox
    Friend WithEvents firma_register_cancel As System.Windows.Forms.Button
    Friend WithEvents firma_register As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents firma_register_pass As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
