<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class login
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(login))
        Me.login_user_label = New System.Windows.Forms.Label()
        Me.login_user = New System.Windows.Forms.TextBox()
        Me.login_pass_label = New System.Windows.Forms.Label()
        Me.login_pass = New System.Windows.Forms.TextBox()
        Me.login_ok = New System.Windows.Forms.Button()
        Me.login_register = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'login_user_label
        '
        resources.ApplyResources(Me.login_user_label, "login_user_label")
        Me.login_user_label.Name = "login_user_label"
        '
        'login_user
        '
        resources.ApplyResources(Me.login_user, "login_user")
        Me.login_user.Name = "login_user"
        '
        'login_pass_label
        '
        resources.ApplyResources(Me.login_pass_label, "login_pass_label")
        Me.login_pass_label.Name = "login_pass_label"
        '
        'login_pass
        '
        resources.ApplyResources(Me.login_pass, "login_pass")
        Me.login_pass.Name = "login_pass"
        Me.login_pass.UseSystemPasswordChar = True
        '
        'login_ok
        '
        resources.ApplyResources(Me.login_ok, "login_ok")
        Me.login_ok.Name = "login_ok"
        '
        'login_register
        '
        resources.ApplyResources(Me.login_register, "login_register")
        Me.login_register.Name = "login_register"
        '
        'login
        '
        Me.AcceptButton = Me.login_ok
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.login_user_label)
        Me.Controls.Add(Me.login_user)
        Me.Controls.Add(Me.login_pass_label)
        Me.Controls.Add(Me.login_pass)
        Me.Controls.Add(Me.login_ok)
        Me.Controls.Add(Me.login_register)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "login"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents login_user_label As System.Windows.Forms.Label
    Friend WithEvents login_user As System.Windows.Forms.TextBox
    Friend WithEvents login_pass_label As System.Windows.Forms.Label
    Friend WithEvents login_pass As System.Windows.Forms.TextBox
    Friend WithEvents login_ok As System.Windows.Forms.Button
    Friend WithEvents login_register As System.Windows.Forms.Button
End Class
