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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Calculatebutton = New System.Windows.Forms.Button()
        Me.Clearbutton = New System.Windows.Forms.Button()
        Me.Printbutton = New System.Windows.Forms.Button()
        Me.Exitbutton = New System.Windows.Forms.Button()
        Me.totalvaluebutton = New System.Windows.Forms.Button()
        Me.totaltransbutton = New System.Windows.Forms.Button()
        Me.investmenttextbox = New System.Windows.Forms.TextBox()
        Me.ratetextbox = New System.Windows.Forms.TextBox()
        Me.termtextbox = New System.Windows.Forms.TextBox()
        Me.totalvaluetextbox = New System.Windows.Forms.TextBox()
        Me.totaltranstextbox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.futurevaluetextbox = New System.Windows.Forms.TextBox()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Calculatebutton
        '
        Me.Calculatebutton.Location = New System.Drawing.Point(117, 231)
        Me.Calculatebutton.Name = "Calculatebutton"
        Me.Calculatebutton.Size = New System.Drawing.Size(75, 23)
        Me.Calculatebutton.TabIndex = 0
        Me.Calculatebutton.Text = "Calculate"
        Me.Calculatebutton.UseVisualStyleBackColor = True
        '
        'Clearbutton
        '
        Me.Clearbutton.Location = New System.Drawing.Point(240, 231)
        Me.Clearbutton.Name = "Clearbutton"
        Me.Clearbutton.Size = New System.Drawing.Size(75, 23)
        Me.Clearbutton.TabIndex = 1
        Me.Clearbutton.Text = "Clear"
        Me.Clearbutton.UseVisualStyleBackColor = True
        '
        'Printbutton
        '
        Me.Printbutton.Location = New System.Drawing.Point(369, 231)
        Me.Printbutton.Name = "Printbutton"
        Me.Printbutton.Size = New System.Drawing.Size(75, 23)
        Me.Printbutton.TabIndex = 2
        Me.Printbutton.Text = "Print"
        Me.Printbutton.UseVisualStyleBackColor = True
        '
        'Exitbutton
        '
        Me.Exitbutton.Location = New System.Drawing.Point(486, 231)
        Me.Exitbutton.Name = "Exitbutton"
        Me.Exitbutton.Size = New System.Drawing.Size(75, 23)
        Me.Exitbutton.TabIndex = 3
        Me.Exitbutton.Text = "Exit"
        Me.Exitbutton.UseVisualStyleBackColor = True
        '
        'totalvaluebutton
        '
        Me.totalvaluebutton.Location = New System.Drawing.Point(369, 330)
        Me.totalvaluebutton.Name = "totalvaluebutton"
        Me.totalvaluebutton.Size = New System.Drawing.Size(175, 23)
        Me.totalvaluebutton.TabIndex = 4
        Me.totalvaluebutton.Text = "Total Future Values "
        Me.totalvaluebutton.UseVisualStyleBackColor = True
        '
        'totaltransbutton
        '
        Me.totaltransbutton.Location = New System.Drawing.Point(369, 388)
        Me.totaltransbutton.Name = "totaltransbutton"
        Me.totaltransbutton.Size = New System.Drawing.Size(175, 23)
        Me.totaltransbutton.TabIndex = 5
        Me.totaltransbutton.Text = "Total Transactions"
        Me.totaltransbutton.UseVisualStyleBackColor = True
        '
        'investmenttextbox
        '
        Me.investmenttextbox.Location = New System.Drawing.Point(227, 32)
        Me.investmenttextbox.Name = "investmenttextbox"
        Me.investmenttextbox.Size = New System.Drawing.Size(100, 20)
        Me.investmenttextbox.TabIndex = 1
        '
        'ratetextbox
        '
        Me.ratetextbox.Location = New System.Drawing.Point(227, 77)
        Me.ratetextbox.Name = "ratetextbox"
        Me.ratetextbox.Size = New System.Drawing.Size(100, 20)
        Me.ratetextbox.TabIndex = 2
        '
        'termtextbox
        '
        Me.termtextbox.Location = New System.Drawing.Point(227, 117)
        Me.termtextbox.Name = "termtextbox"
        Me.termtextbox.Size = New System.Drawing.Size(100, 20)
        Me.termtextbox.TabIndex = 3
        '
        'totalvaluetextbox
        '
        Me.totalvaluetextbox.BackColor = System.Drawing.SystemColors.Control
        Me.totalvaluetextbox.Location = New System.Drawing.Point(117, 330)
        Me.totalvaluetextbox.Name = "totalvaluetextbox"
        Me.totalvaluetextbox.ReadOnly = True
        Me.totalvaluetextbox.Size = New System.Drawing.Size(198, 20)
        Me.totalvaluetextbox.TabIndex = 10
        '
        'totaltranstextbox
        '
        Me.totaltranstextbox.Location = New System.Drawing.Point(117, 391)
        Me.totaltranstextbox.Name = "totaltranstextbox"
        Me.totaltranstextbox.ReadOnly = True
        Me.totaltranstextbox.Size = New System.Drawing.Size(198, 20)
        Me.totaltranstextbox.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.investmenttextbox)
        Me.GroupBox1.Controls.Add(Me.ratetextbox)
        Me.GroupBox1.Controls.Add(Me.termtextbox)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(375, 153)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(45, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "# of Years"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(45, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Interest Rate (As Decimal)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(45, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Amount of Investment"
        '
        'futurevaluetextbox
        '
        Me.futurevaluetextbox.Location = New System.Drawing.Point(468, 176)
        Me.futurevaluetextbox.Name = "futurevaluetextbox"
        Me.futurevaluetextbox.ReadOnly = True
        Me.futurevaluetextbox.Size = New System.Drawing.Size(136, 20)
        Me.futurevaluetextbox.TabIndex = 14
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(95, 13)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.ReadOnly = True
        Me.MaskedTextBox1.Size = New System.Drawing.Size(436, 31)
        Me.MaskedTextBox1.TabIndex = 15
        Me.MaskedTextBox1.Text = "Capital Growth"
        Me.MaskedTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(494, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 16)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Future Value:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(656, 452)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MaskedTextBox1)
        Me.Controls.Add(Me.futurevaluetextbox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.totaltranstextbox)
        Me.Controls.Add(Me.totalvaluetextbox)
        Me.Controls.Add(Me.totaltransbutton)
        Me.Controls.Add(Me.totalvaluebutton)
        Me.Controls.Add(Me.Exitbutton)
        Me.Controls.Add(Me.Printbutton)
        Me.Controls.Add(Me.Clearbutton)
        Me.Controls.Add(Me.Calculatebutton)
        Me.Name = "Form1"
        Me.Text = "Capital Growth"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Calculatebutton As System.Windows.Forms.Button
    Friend WithEvents Clearbutton As System.Windows.Forms.Button
    Friend WithEvents Printbutton As System.Windows.Forms.Button
    Friend WithEvents Exitbutton As System.Windows.Forms.Button
    Friend WithEvents totalvaluebutton As System.Windows.Forms.Button
    Friend WithEvents totaltransbutton As System.Windows.Forms.Button
    Friend WithEvents investmenttextbox As System.Windows.Forms.TextBox
    Friend WithEvents ratetextbox As System.Windows.Forms.TextBox
    Friend WithEvents termtextbox As System.Windows.Forms.TextBox
    Friend WithEvents totalvaluetextbox As System.Windows.Forms.TextBox
    Friend WithEvents totaltranstextbox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents futurevaluetextbox As System.Windows.Forms.TextBox
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
