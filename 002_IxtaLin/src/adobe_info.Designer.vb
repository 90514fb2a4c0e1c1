<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class adobe_info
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(adobe_info))
        Me.adobe_info_text = New System.Windows.Forms.Label()
        Me.adobe_info_ok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'adobe_info_text
        '
        resources.ApplyResources(Me.adobe_info_text, "adobe_info_text")
        Me.adobe_info_text.Name = "adobe_info_text"
        '
        'adobe_info_ok
        '
        resources.ApplyResources(Me.adobe_info_ok, "adobe_info_ok")
        Me.adobe_info_ok.Name = "adobe_info_ok"
        '
        'adobe_info
        '
        Me.AcceptButton = Me.adobe_info_ok
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.adobe_info_text)
        Me.Controls.Add(Me.adobe_info_ok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "adobe_info"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents adobe_info_text As System.Windows.Forms.Label
    Friend WithEvents adobe_info_ok As System.Windows.Forms.Button
End Class
