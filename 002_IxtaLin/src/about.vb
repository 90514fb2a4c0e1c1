' On load, fills the about dialog's labels with product name, company name and assembly version;
' clicking the link label opens a web page.
Imports System.Reflection

Public Class about

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub firma_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub version_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub about_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        app.Text = My.Application.Info.ProductName
        firma.Text = My.Application.Info.CompanyName
        version.Text = Assembly.GetExecutingAssembly().GetName().Version.ToString

    End Sub

    Private Sub SplitContainer1_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles SplitContainer1.SplitterMoved

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The address goes to Process.Start, which leaves opening it to the system's handler for
        ' web links.
        System.Diagnostics.Process.Start("https://www.zalrobex.example/PL/")
    End Sub

    Private Sub version_Click_1(sender As Object, e As EventArgs) Handles version.Click

    End Sub
End Class
