Partial Class frmUSBIO
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnOutput As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnInput As System.Windows.Forms.Button
    Friend WithEvents txtP0 As System.Windows.Forms.TextBox
    Friend WithEvents txtP1 As System.Windows.Forms.TextBox
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtP0 = New System.Windows.Forms.TextBox()
        Me.txtP1 = New System.Windows.Forms.TextBox()
        Me.btnOutput = New System.Windows.Forms.Button()
        Me.btnInput = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtP0
        '
        Me.txtP0.Location = New System.Drawing.Point(64, 56)
        Me.txtP0.Name = "txtP0"
        Me.txtP0.Size = New System.Drawing.Size(24, 19)
        Me.txtP0.TabIndex = 0
        Me.txtP0.Text = "00"
        '
        'txtP1
        '
        Me.txtP1.Location = New System.Drawing.Point(112, 56)
        Me.txtP1.Name = "txtP1"
        Me.txtP1.Size = New System.Drawing.Size(24, 19)
        Me.txtP1.TabIndex = 1
        Me.txtP1.Text = "00"
        '
        'btnOutput
        '
        Me.btnOutput.Location = New System.Drawing.Point(184, 24)
        Me.btnOutput.Name = "btnOutput"
        Me.btnOutput.Size = New System.Drawing.Size(72, 24)
        Me.btnOutput.TabIndex = 2
        Me.btnOutput.Text = "出力"
        '
        'btnInput
        '
        Me.btnInput.Location = New System.Drawing.Point(184, 56)
        Me.btnInput.Name = "btnInput"
        Me.btnInput.Size = New System.Drawing.Size(72, 24)
        Me.btnInput.TabIndex = 3
        Me.btnInput.Text = "取得"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(64, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Port0"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(112, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Port1"
        '
        'frmUSBIO
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 101)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnInput)
        Me.Controls.Add(Me.btnOutput)
        Me.Controls.Add(Me.txtP1)
        Me.Controls.Add(Me.txtP0)
        Me.Name = "frmUSBIO"
        Me.Text = "USBIO TEST"
        Me.ResumeLayout(False)

    End Sub

End Class
