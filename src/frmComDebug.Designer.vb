<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComDebug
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
        Me.btnClear = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.rtxtHex = New System.Windows.Forms.RichTextBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.rtxtAscii = New System.Windows.Forms.RichTextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Test = New System.Windows.Forms.TabPage
        Me.lblCR = New System.Windows.Forms.Label
        Me.lblSTX = New System.Windows.Forms.Label
        Me.txtSerial = New System.Windows.Forms.TextBox
        Me.rtxtTest = New System.Windows.Forms.RichTextBox
        Me.btnSend = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSerialRadio = New System.Windows.Forms.TextBox
        Me.rtxtRadio = New System.Windows.Forms.RichTextBox
        Me.btnSendRadio = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Test.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClear
        '
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear.Location = New System.Drawing.Point(290, 483)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.rtxtHex)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(349, 440)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Hex"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'rtxtHex
        '
        Me.rtxtHex.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rtxtHex.Location = New System.Drawing.Point(10, 10)
        Me.rtxtHex.Name = "rtxtHex"
        Me.rtxtHex.Size = New System.Drawing.Size(328, 422)
        Me.rtxtHex.TabIndex = 0
        Me.rtxtHex.Text = ""
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.rtxtAscii)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(349, 440)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Ascii"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'rtxtAscii
        '
        Me.rtxtAscii.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rtxtAscii.Location = New System.Drawing.Point(10, 10)
        Me.rtxtAscii.Name = "rtxtAscii"
        Me.rtxtAscii.Size = New System.Drawing.Size(328, 424)
        Me.rtxtAscii.TabIndex = 0
        Me.rtxtAscii.Text = ""
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.Test)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(357, 469)
        Me.TabControl1.TabIndex = 1
        '
        'Test
        '
        Me.Test.Controls.Add(Me.lblCR)
        Me.Test.Controls.Add(Me.lblSTX)
        Me.Test.Controls.Add(Me.txtSerial)
        Me.Test.Controls.Add(Me.rtxtTest)
        Me.Test.Controls.Add(Me.btnSend)
        Me.Test.Location = New System.Drawing.Point(4, 25)
        Me.Test.Name = "Test"
        Me.Test.Size = New System.Drawing.Size(349, 440)
        Me.Test.TabIndex = 2
        Me.Test.Text = "Test"
        Me.Test.UseVisualStyleBackColor = True
        '
        'lblCR
        '
        Me.lblCR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCR.AutoSize = True
        Me.lblCR.Location = New System.Drawing.Point(307, 35)
        Me.lblCR.Name = "lblCR"
        Me.lblCR.Size = New System.Drawing.Size(29, 16)
        Me.lblCR.TabIndex = 9
        Me.lblCR.Text = "CR"
        '
        'lblSTX
        '
        Me.lblSTX.AutoSize = True
        Me.lblSTX.Location = New System.Drawing.Point(10, 35)
        Me.lblSTX.Name = "lblSTX"
        Me.lblSTX.Size = New System.Drawing.Size(37, 16)
        Me.lblSTX.TabIndex = 8
        Me.lblSTX.Text = "STX"
        '
        'txtSerial
        '
        Me.txtSerial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSerial.Location = New System.Drawing.Point(53, 32)
        Me.txtSerial.Name = "txtSerial"
        Me.txtSerial.Size = New System.Drawing.Size(248, 22)
        Me.txtSerial.TabIndex = 7
        '
        'rtxtTest
        '
        Me.rtxtTest.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rtxtTest.Location = New System.Drawing.Point(11, 119)
        Me.rtxtTest.Name = "rtxtTest"
        Me.rtxtTest.Size = New System.Drawing.Size(328, 311)
        Me.rtxtTest.TabIndex = 6
        Me.rtxtTest.Text = ""
        '
        'btnSend
        '
        Me.btnSend.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSend.Location = New System.Drawing.Point(215, 64)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(86, 31)
        Me.btnSend.TabIndex = 1
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.txtSerialRadio)
        Me.TabPage3.Controls.Add(Me.rtxtRadio)
        Me.TabPage3.Controls.Add(Me.btnSendRadio)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(349, 440)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Radio Data"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(307, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 16)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "CR"
        '
        'txtSerialRadio
        '
        Me.txtSerialRadio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSerialRadio.Location = New System.Drawing.Point(53, 32)
        Me.txtSerialRadio.Name = "txtSerialRadio"
        Me.txtSerialRadio.Size = New System.Drawing.Size(248, 22)
        Me.txtSerialRadio.TabIndex = 20
        '
        'rtxtRadio
        '
        Me.rtxtRadio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rtxtRadio.Location = New System.Drawing.Point(11, 119)
        Me.rtxtRadio.Name = "rtxtRadio"
        Me.rtxtRadio.Size = New System.Drawing.Size(328, 311)
        Me.rtxtRadio.TabIndex = 19
        Me.rtxtRadio.Text = ""
        '
        'btnSendRadio
        '
        Me.btnSendRadio.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSendRadio.Location = New System.Drawing.Point(215, 64)
        Me.btnSendRadio.Name = "btnSendRadio"
        Me.btnSendRadio.Size = New System.Drawing.Size(86, 31)
        Me.btnSendRadio.TabIndex = 18
        Me.btnSendRadio.Text = "Send"
        Me.btnSendRadio.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(298, 479)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Clear"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(15, 484)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(259, 20)
        Me.TextBox1.TabIndex = 2
        '
        'frmComDebug
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(377, 510)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmComDebug"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Com Debug"
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Test.ResumeLayout(False)
        Me.Test.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents rtxtHex As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents rtxtAscii As System.Windows.Forms.RichTextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Test As System.Windows.Forms.TabPage
    Friend WithEvents rtxtTest As System.Windows.Forms.RichTextBox
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents lblCR As System.Windows.Forms.Label
    Friend WithEvents lblSTX As System.Windows.Forms.Label
    Friend WithEvents txtSerial As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnSendRadio As System.Windows.Forms.Button
    Friend WithEvents rtxtRadio As System.Windows.Forms.RichTextBox
    Friend WithEvents txtSerialRadio As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
