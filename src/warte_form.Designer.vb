<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class warte_form
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.beruhigungs_bar = New System.Windows.Forms.ProgressBar()
        Me.please_wait_lable = New System.Windows.Forms.Label()
        Me.message_label = New System.Windows.Forms.Label()
        Me.OK_button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.beruhigungs_bar, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.please_wait_lable, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.message_label, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_button, 1, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(323, 153)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'beruhigungs_bar
        '
        Me.beruhigungs_bar.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.beruhigungs_bar, 4)
        Me.beruhigungs_bar.Location = New System.Drawing.Point(3, 68)
        Me.beruhigungs_bar.Name = "beruhigungs_bar"
        Me.beruhigungs_bar.Size = New System.Drawing.Size(317, 23)
        Me.beruhigungs_bar.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.beruhigungs_bar.TabIndex = 0
        '
        'please_wait_lable
        '
        Me.please_wait_lable.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.please_wait_lable.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.please_wait_lable, 2)
        Me.please_wait_lable.Location = New System.Drawing.Point(44, 8)
        Me.please_wait_lable.Name = "please_wait_lable"
        Me.please_wait_lable.Size = New System.Drawing.Size(234, 13)
        Me.please_wait_lable.TabIndex = 1
        Me.please_wait_lable.Text = "Please Wait ..."
        Me.please_wait_lable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'message_label
        '
        Me.message_label.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.message_label.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.message_label, 2)
        Me.message_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.message_label.Location = New System.Drawing.Point(44, 37)
        Me.message_label.Name = "message_label"
        Me.message_label.Size = New System.Drawing.Size(234, 16)
        Me.message_label.TabIndex = 2
        Me.message_label.Text = "Meldung ...."
        Me.message_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OK_button
        '
        Me.OK_button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.SetColumnSpan(Me.OK_button, 2)
        Me.OK_button.Location = New System.Drawing.Point(123, 103)
        Me.OK_button.Name = "OK_button"
        Me.OK_button.Size = New System.Drawing.Size(75, 23)
        Me.OK_button.TabIndex = 3
        Me.OK_button.Text = "OK"
        Me.OK_button.UseVisualStyleBackColor = True
        Me.OK_button.Visible = False
        '
        'warte_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(347, 177)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "warte_form"
        Me.Text = "Please Wait ...."
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents beruhigungs_bar As System.Windows.Forms.ProgressBar
    Friend WithEvents please_wait_lable As System.Windows.Forms.Label
    Friend WithEvents message_label As System.Windows.Forms.Label
    Friend WithEvents OK_button As System.Windows.Forms.Button
End Class
