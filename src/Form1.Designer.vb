<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonGo = New System.Windows.Forms.Button()
        Me.TextBoxAddress = New System.Windows.Forms.TextBox()
        Me.LabelAddress = New System.Windows.Forms.Label()
        Me.WebBrowserViewer = New System.Windows.Forms.WebBrowser()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonGo)
        Me.Panel1.Controls.Add(Me.TextBoxAddress)
        Me.Panel1.Controls.Add(Me.LabelAddress)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(411, 31)
        Me.Panel1.TabIndex = 0
        '
        'ButtonGo
        '
        Me.ButtonGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGo.Location = New System.Drawing.Point(337, 3)
        Me.ButtonGo.Name = "ButtonGo"
        Me.ButtonGo.Size = New System.Drawing.Size(62, 23)
        Me.ButtonGo.TabIndex = 2
        Me.ButtonGo.Text = "GoGoGo!"
        Me.ButtonGo.UseVisualStyleBackColor = True
        '
        'TextBoxAddress
        '
        Me.TextBoxAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxAddress.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxAddress.Location = New System.Drawing.Point(54, 6)
        Me.TextBoxAddress.Name = "TextBoxAddress"
        Me.TextBoxAddress.Size = New System.Drawing.Size(277, 20)
        Me.TextBoxAddress.TabIndex = 1
        '
        'LabelAddress
        '
        Me.LabelAddress.AutoSize = True
        Me.LabelAddress.Location = New System.Drawing.Point(3, 9)
        Me.LabelAddress.Name = "LabelAddress"
        Me.LabelAddress.Size = New System.Drawing.Size(45, 13)
        Me.LabelAddress.TabIndex = 0
        Me.LabelAddress.Text = "Address"
        '
        'WebBrowserViewer
        '
        Me.WebBrowserViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowserViewer.Location = New System.Drawing.Point(0, 31)
        Me.WebBrowserViewer.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowserViewer.Name = "WebBrowserViewer"
        Me.WebBrowserViewer.Size = New System.Drawing.Size(411, 336)
        Me.WebBrowserViewer.TabIndex = 1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(411, 367)
        Me.Controls.Add(Me.WebBrowserViewer)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.Text = "BladeBrowser"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonGo As System.Windows.Forms.Button
    Friend WithEvents TextBoxAddress As System.Windows.Forms.TextBox
    Friend WithEvents LabelAddress As System.Windows.Forms.Label
    Friend WithEvents WebBrowserViewer As System.Windows.Forms.WebBrowser

End Class
