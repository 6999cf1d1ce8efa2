<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalculateBaudrate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalculateBaudrate))
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtBaudrateErrorDSM = New System.Windows.Forms.TextBox
        Me.txtRealBautrateDSM = New System.Windows.Forms.TextBox
        Me.txtUBRRValueDSM = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtBaudrateErrorNSM = New System.Windows.Forms.TextBox
        Me.txtRealBautrateNSM = New System.Windows.Forms.TextBox
        Me.txtUBRRValueNSM = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCalBaudrate = New System.Windows.Forms.Button
        Me.cmbBaudrate = New System.Windows.Forms.ComboBox
        Me.cmbFrequency = New System.Windows.Forms.ComboBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(292, 356)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 23)
        Me.btnClose.TabIndex = 35
        Me.btnClose.Text = "C&lose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupBox1.Location = New System.Drawing.Point(23, 214)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(117, 136)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Symbols"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Location = New System.Drawing.Point(7, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Baudrate Error / %"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Location = New System.Drawing.Point(7, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Real Baudrate /  bps"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Location = New System.Drawing.Point(7, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "UBRR Value"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(356, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "bps"
        Me.Label4.UseWaitCursor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtBaudrateErrorDSM)
        Me.GroupBox3.Controls.Add(Me.txtRealBautrateDSM)
        Me.GroupBox3.Controls.Add(Me.txtUBRRValueDSM)
        Me.GroupBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupBox3.Location = New System.Drawing.Point(256, 214)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(91, 136)
        Me.GroupBox3.TabIndex = 33
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Double Speed Mode"
        '
        'txtBaudrateErrorDSM
        '
        Me.txtBaudrateErrorDSM.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtBaudrateErrorDSM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBaudrateErrorDSM.Location = New System.Drawing.Point(6, 99)
        Me.txtBaudrateErrorDSM.Name = "txtBaudrateErrorDSM"
        Me.txtBaudrateErrorDSM.ReadOnly = True
        Me.txtBaudrateErrorDSM.Size = New System.Drawing.Size(77, 20)
        Me.txtBaudrateErrorDSM.TabIndex = 5
        Me.txtBaudrateErrorDSM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRealBautrateDSM
        '
        Me.txtRealBautrateDSM.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtRealBautrateDSM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRealBautrateDSM.Location = New System.Drawing.Point(6, 72)
        Me.txtRealBautrateDSM.Name = "txtRealBautrateDSM"
        Me.txtRealBautrateDSM.ReadOnly = True
        Me.txtRealBautrateDSM.Size = New System.Drawing.Size(77, 20)
        Me.txtRealBautrateDSM.TabIndex = 4
        Me.txtRealBautrateDSM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUBRRValueDSM
        '
        Me.txtUBRRValueDSM.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtUBRRValueDSM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUBRRValueDSM.Location = New System.Drawing.Point(6, 37)
        Me.txtUBRRValueDSM.Name = "txtUBRRValueDSM"
        Me.txtUBRRValueDSM.ReadOnly = True
        Me.txtUBRRValueDSM.Size = New System.Drawing.Size(77, 20)
        Me.txtUBRRValueDSM.TabIndex = 3
        Me.txtUBRRValueDSM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(356, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Hz"
        Me.Label3.UseWaitCursor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtBaudrateErrorNSM)
        Me.GroupBox2.Controls.Add(Me.txtRealBautrateNSM)
        Me.GroupBox2.Controls.Add(Me.txtUBRRValueNSM)
        Me.GroupBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupBox2.Location = New System.Drawing.Point(160, 214)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(90, 136)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Normal Speed Mode"
        '
        'txtBaudrateErrorNSM
        '
        Me.txtBaudrateErrorNSM.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtBaudrateErrorNSM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBaudrateErrorNSM.Location = New System.Drawing.Point(6, 99)
        Me.txtBaudrateErrorNSM.Name = "txtBaudrateErrorNSM"
        Me.txtBaudrateErrorNSM.ReadOnly = True
        Me.txtBaudrateErrorNSM.Size = New System.Drawing.Size(77, 20)
        Me.txtBaudrateErrorNSM.TabIndex = 2
        Me.txtBaudrateErrorNSM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRealBautrateNSM
        '
        Me.txtRealBautrateNSM.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtRealBautrateNSM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRealBautrateNSM.Location = New System.Drawing.Point(6, 72)
        Me.txtRealBautrateNSM.Name = "txtRealBautrateNSM"
        Me.txtRealBautrateNSM.ReadOnly = True
        Me.txtRealBautrateNSM.Size = New System.Drawing.Size(77, 20)
        Me.txtRealBautrateNSM.TabIndex = 1
        Me.txtRealBautrateNSM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUBRRValueNSM
        '
        Me.txtUBRRValueNSM.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtUBRRValueNSM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUBRRValueNSM.Location = New System.Drawing.Point(6, 37)
        Me.txtUBRRValueNSM.Name = "txtUBRRValueNSM"
        Me.txtUBRRValueNSM.ReadOnly = True
        Me.txtUBRRValueNSM.Size = New System.Drawing.Size(77, 20)
        Me.txtUBRRValueNSM.TabIndex = 0
        Me.txtUBRRValueNSM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(166, 143)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 20)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Baudrate"
        Me.Label2.UseWaitCursor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(166, 116)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 20)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Frequency"
        Me.Label1.UseWaitCursor = True
        '
        'btnCalBaudrate
        '
        Me.btnCalBaudrate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCalBaudrate.Location = New System.Drawing.Point(256, 169)
        Me.btnCalBaudrate.Name = "btnCalBaudrate"
        Me.btnCalBaudrate.Size = New System.Drawing.Size(91, 23)
        Me.btnCalBaudrate.TabIndex = 24
        Me.btnCalBaudrate.TabStop = False
        Me.btnCalBaudrate.Text = "&Calculate"
        Me.btnCalBaudrate.UseVisualStyleBackColor = True
        '
        'cmbBaudrate
        '
        Me.cmbBaudrate.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmbBaudrate.FormattingEnabled = True
        Me.cmbBaudrate.Items.AddRange(New Object() {"75", "110", "134", "150", "300", "600", "1200", "1800", "2400", "4800", "7200", "9600", "14400", "19200", "38400", "57600", "115200", "128000", "230400", "460800", "921600"})
        Me.cmbBaudrate.Location = New System.Drawing.Point(256, 142)
        Me.cmbBaudrate.Name = "cmbBaudrate"
        Me.cmbBaudrate.Size = New System.Drawing.Size(91, 21)
        Me.cmbBaudrate.TabIndex = 26
        Me.cmbBaudrate.Text = "9600"
        '
        'cmbFrequency
        '
        Me.cmbFrequency.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmbFrequency.FormattingEnabled = True
        Me.cmbFrequency.Items.AddRange(New Object() {"1000000", "1843200", "2000000", "3579545", "3686400", "4000000", "4433619", "7372800", "8000000", "11059200", "13875000", "14745600", "16000000", "18432000", "20000000"})
        Me.cmbFrequency.Location = New System.Drawing.Point(256, 115)
        Me.cmbFrequency.Name = "cmbFrequency"
        Me.cmbFrequency.Size = New System.Drawing.Size(91, 21)
        Me.cmbFrequency.TabIndex = 25
        Me.cmbFrequency.Text = "4000000"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ControlText
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(396, 77)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'frmCalculateBaudrate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.ClientSize = New System.Drawing.Size(420, 387)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCalBaudrate)
        Me.Controls.Add(Me.cmbBaudrate)
        Me.Controls.Add(Me.cmbFrequency)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCalculateBaudrate"
        Me.Text = "AVR USART - Calculate Baudrate"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBaudrateErrorDSM As System.Windows.Forms.TextBox
    Friend WithEvents txtRealBautrateDSM As System.Windows.Forms.TextBox
    Friend WithEvents txtUBRRValueDSM As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBaudrateErrorNSM As System.Windows.Forms.TextBox
    Friend WithEvents txtRealBautrateNSM As System.Windows.Forms.TextBox
    Friend WithEvents txtUBRRValueNSM As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCalBaudrate As System.Windows.Forms.Button
    Friend WithEvents cmbBaudrate As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFrequency As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
