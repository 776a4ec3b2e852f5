<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblP1 = New System.Windows.Forms.Label()
        Me.lblP2 = New System.Windows.Forms.Label()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.txtName1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDOB1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDOB2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtName2 = New System.Windows.Forms.TextBox()
        Me.txtResults = New System.Windows.Forms.TextBox()
        Me.btnAnalyze = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Segoe UI", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(14, 13)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(874, 23)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Compatibility Analysis"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP1
        '
        Me.lblP1.AutoSize = True
        Me.lblP1.Location = New System.Drawing.Point(14, 73)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Size = New System.Drawing.Size(98, 23)
        Me.lblP1.TabIndex = 1
        Me.lblP1.Text = "Person One"
        '
        'lblP2
        '
        Me.lblP2.AutoSize = True
        Me.lblP2.Location = New System.Drawing.Point(14, 106)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(96, 23)
        Me.lblP2.TabIndex = 2
        Me.lblP2.Text = "Person Two"
        '
        'lblResults
        '
        Me.lblResults.AutoSize = True
        Me.lblResults.Location = New System.Drawing.Point(14, 159)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(63, 23)
        Me.lblResults.TabIndex = 3
        Me.lblResults.Text = "Results"
        '
        'txtName1
        '
        Me.txtName1.Location = New System.Drawing.Point(196, 67)
        Me.txtName1.Name = "txtName1"
        Me.txtName1.Size = New System.Drawing.Size(100, 30)
        Me.txtName1.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(139, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Name:"
        '
        'txtDOB1
        '
        Me.txtDOB1.Location = New System.Drawing.Point(544, 67)
        Me.txtDOB1.Name = "txtDOB1"
        Me.txtDOB1.Size = New System.Drawing.Size(100, 30)
        Me.txtDOB1.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(384, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 23)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "DOB (MM/DD/YYYY):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(384, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 23)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "DOB (MM/DD/YYYY):"
        '
        'txtDOB2
        '
        Me.txtDOB2.Location = New System.Drawing.Point(544, 103)
        Me.txtDOB2.Name = "txtDOB2"
        Me.txtDOB2.Size = New System.Drawing.Size(100, 30)
        Me.txtDOB2.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(139, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 23)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Name:"
        '
        'txtName2
        '
        Me.txtName2.Location = New System.Drawing.Point(196, 103)
        Me.txtName2.Name = "txtName2"
        Me.txtName2.Size = New System.Drawing.Size(100, 30)
        Me.txtName2.TabIndex = 8
        '
        'txtResults
        '
        Me.txtResults.Location = New System.Drawing.Point(18, 185)
        Me.txtResults.Multiline = True
        Me.txtResults.Name = "txtResults"
        Me.txtResults.ReadOnly = True
        Me.txtResults.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResults.Size = New System.Drawing.Size(534, 317)
        Me.txtResults.TabIndex = 12
        '
        'btnAnalyze
        '
        Me.btnAnalyze.AutoSize = True
        Me.btnAnalyze.Location = New System.Drawing.Point(568, 185)
        Me.btnAnalyze.Name = "btnAnalyze"
        Me.btnAnalyze.Size = New System.Drawing.Size(190, 33)
        Me.btnAnalyze.TabIndex = 13
        Me.btnAnalyze.Text = "Analyze Compatability"
        Me.btnAnalyze.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.AutoSize = True
        Me.btnClear.Location = New System.Drawing.Point(568, 224)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(190, 33)
        Me.btnClear.TabIndex = 14
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 647)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnAnalyze)
        Me.Controls.Add(Me.txtResults)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtDOB2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtName2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDOB1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtName1)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblP2)
        Me.Controls.Add(Me.lblP1)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTitle As Label
    Friend WithEvents lblP1 As Label
    Friend WithEvents lblP2 As Label
    Friend WithEvents lblResults As Label
    Friend WithEvents txtName1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtDOB1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txtDOB2 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtName2 As TextBox
    Friend WithEvents txtResults As TextBox
    Friend WithEvents btnAnalyze As Button
    Friend WithEvents btnClear As Button
End Class
