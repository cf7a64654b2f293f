<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.downloadProgressBar = New System.Windows.Forms.ProgressBar()
        Me.B_over = New System.Windows.Forms.Button()
        Me.downloadButton = New System.Windows.Forms.Button()
        Me.TB_info = New System.Windows.Forms.TextBox()
        Me.webClient = New System.Net.WebClient()
        Me.SuspendLayout()
        '
        'downloadProgressBar
        '
        Me.downloadProgressBar.Location = New System.Drawing.Point(1, 3)
        Me.downloadProgressBar.Name = "downloadProgressBar"
        Me.downloadProgressBar.Size = New System.Drawing.Size(444, 49)
        Me.downloadProgressBar.TabIndex = 0
        Me.downloadProgressBar.Value = 50
        '
        'B_over
        '
        Me.B_over.Enabled = False
        Me.B_over.Location = New System.Drawing.Point(381, 197)
        Me.B_over.Name = "B_over"
        Me.B_over.Size = New System.Drawing.Size(73, 27)
        Me.B_over.TabIndex = 0
        Me.B_over.Tag = "如果更新后无法启动请点覆盖更新重试"
        Me.B_over.Text = "覆盖更新"
        Me.B_over.UseVisualStyleBackColor = True
        '
        'downloadButton
        '
        Me.downloadButton.Enabled = False
        Me.downloadButton.Location = New System.Drawing.Point(282, 197)
        Me.downloadButton.Name = "downloadButton"
        Me.downloadButton.Size = New System.Drawing.Size(93, 27)
        Me.downloadButton.TabIndex = 0
        Me.downloadButton.Text = "更新"
        Me.downloadButton.UseVisualStyleBackColor = True
        '
        'TB_info
        '
        Me.TB_info.BackColor = System.Drawing.SystemColors.Info
        Me.TB_info.Location = New System.Drawing.Point(1, 58)
        Me.TB_info.Multiline = True
        Me.TB_info.Name = "TB_info"
        Me.TB_info.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TB_info.Size = New System.Drawing.Size(444, 133)
        Me.TB_info.TabIndex = 4
        '
        'webClient
        '
        Me.webClient.BaseAddress = ""
        Me.webClient.CachePolicy = Nothing
        Me.webClient.Credentials = Nothing
        Me.webClient.Encoding = CType(resources.GetObject("webClient.Encoding"), System.Text.Encoding)
        Me.webClient.Headers = CType(resources.GetObject("webClient.Headers"), System.Net.WebHeaderCollection)
        Me.webClient.QueryString = CType(resources.GetObject("webClient.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.webClient.UseDefaultCredentials = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 226)
        Me.Controls.Add(Me.B_over)
        Me.Controls.Add(Me.downloadProgressBar)
        Me.Controls.Add(Me.downloadButton)
        Me.Controls.Add(Me.TB_info)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "MHOTOOL自动更新程序"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents downloadProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents downloadButton As System.Windows.Forms.Button
    Friend WithEvents B_over As System.Windows.Forms.Button
    Friend WithEvents TB_info As System.Windows.Forms.TextBox
    Friend WithEvents webClient As System.Net.WebClient

End Class
