<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCalculator
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalculator))
        Me.txtn = New System.Windows.Forms.TextBox()
        Me.txtm = New System.Windows.Forms.TextBox()
        Me.lbln = New System.Windows.Forms.Label()
        Me.lblm = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.txtResults = New System.Windows.Forms.TextBox()
        Me.lblx = New System.Windows.Forms.Label()
        Me.txtx = New System.Windows.Forms.TextBox()
        Me.txtn2 = New System.Windows.Forms.TextBox()
        Me.txtx2 = New System.Windows.Forms.TextBox()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.pbImage = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.txtRec = New System.Windows.Forms.TextBox()
        Me.pbRecurrence = New System.Windows.Forms.PictureBox()
        Me.lblRecurrence = New System.Windows.Forms.Label()
        CType(Me.pbImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRecurrence, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtn
        '
        Me.txtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtn.Location = New System.Drawing.Point(74, 340)
        Me.txtn.Name = "txtn"
        Me.txtn.Size = New System.Drawing.Size(34, 22)
        Me.txtn.TabIndex = 3
        '
        'txtm
        '
        Me.txtm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtm.Location = New System.Drawing.Point(114, 397)
        Me.txtm.Name = "txtm"
        Me.txtm.Size = New System.Drawing.Size(34, 22)
        Me.txtm.TabIndex = 5
        '
        'lbln
        '
        Me.lbln.AutoSize = True
        Me.lbln.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbln.Location = New System.Drawing.Point(44, 319)
        Me.lbln.Name = "lbln"
        Me.lbln.Size = New System.Drawing.Size(177, 20)
        Me.lbln.TabIndex = 2
        Me.lbln.Text = "Enter range of α values:"
        '
        'lblm
        '
        Me.lblm.AutoSize = True
        Me.lblm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm.Location = New System.Drawing.Point(57, 374)
        Me.lblm.Name = "lblm"
        Me.lblm.Size = New System.Drawing.Size(147, 20)
        Me.lblm.TabIndex = 3
        Me.lblm.Text = "Enter Parameter M:"
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.Color.SeaGreen
        Me.btnCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.Location = New System.Drawing.Point(24, 461)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(84, 44)
        Me.btnCalculate.TabIndex = 6
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.SeaGreen
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(24, 532)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(84, 44)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'txtResults
        '
        Me.txtResults.BackColor = System.Drawing.SystemColors.Control
        Me.txtResults.Location = New System.Drawing.Point(261, 12)
        Me.txtResults.Multiline = True
        Me.txtResults.Name = "txtResults"
        Me.txtResults.ReadOnly = True
        Me.txtResults.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtResults.Size = New System.Drawing.Size(605, 257)
        Me.txtResults.TabIndex = 6
        Me.txtResults.TabStop = False
        Me.txtResults.WordWrap = False
        '
        'lblx
        '
        Me.lblx.AutoSize = True
        Me.lblx.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblx.Location = New System.Drawing.Point(44, 263)
        Me.lblx.Name = "lblx"
        Me.lblx.Size = New System.Drawing.Size(179, 20)
        Me.lblx.TabIndex = 7
        Me.lblx.Text = "Enter range of X values:"
        '
        'txtx
        '
        Me.txtx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtx.Location = New System.Drawing.Point(74, 284)
        Me.txtx.Name = "txtx"
        Me.txtx.Size = New System.Drawing.Size(34, 22)
        Me.txtx.TabIndex = 1
        '
        'txtn2
        '
        Me.txtn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtn2.Location = New System.Drawing.Point(151, 340)
        Me.txtn2.Name = "txtn2"
        Me.txtn2.Size = New System.Drawing.Size(34, 22)
        Me.txtn2.TabIndex = 4
        '
        'txtx2
        '
        Me.txtx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtx2.Location = New System.Drawing.Point(151, 284)
        Me.txtx2.Name = "txtx2"
        Me.txtx2.Size = New System.Drawing.Size(34, 22)
        Me.txtx2.TabIndex = 2
        '
        'btnStop
        '
        Me.btnStop.BackColor = System.Drawing.Color.SeaGreen
        Me.btnStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop.Location = New System.Drawing.Point(151, 461)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(84, 44)
        Me.btnStop.TabIndex = 7
        Me.btnStop.Text = "Stop"
        Me.btnStop.UseVisualStyleBackColor = False
        '
        'pbImage
        '
        Me.pbImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbImage.Image = CType(resources.GetObject("pbImage.Image"), System.Drawing.Image)
        Me.pbImage.Location = New System.Drawing.Point(7, 64)
        Me.pbImage.Name = "pbImage"
        Me.pbImage.Size = New System.Drawing.Size(248, 61)
        Me.pbImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbImage.TabIndex = 9
        Me.pbImage.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(27, 21)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(208, 31)
        Me.lblTitle.TabIndex = 10
        Me.lblTitle.Text = "Bessel Function"
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.SeaGreen
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(151, 532)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(84, 44)
        Me.btnClear.TabIndex = 9
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = False
        '
        'txtRec
        '
        Me.txtRec.BackColor = System.Drawing.SystemColors.Control
        Me.txtRec.Location = New System.Drawing.Point(261, 319)
        Me.txtRec.Multiline = True
        Me.txtRec.Name = "txtRec"
        Me.txtRec.ReadOnly = True
        Me.txtRec.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtRec.Size = New System.Drawing.Size(605, 257)
        Me.txtRec.TabIndex = 12
        Me.txtRec.TabStop = False
        Me.txtRec.WordWrap = False
        '
        'pbRecurrence
        '
        Me.pbRecurrence.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbRecurrence.Image = CType(resources.GetObject("pbRecurrence.Image"), System.Drawing.Image)
        Me.pbRecurrence.Location = New System.Drawing.Point(7, 180)
        Me.pbRecurrence.Name = "pbRecurrence"
        Me.pbRecurrence.Size = New System.Drawing.Size(248, 54)
        Me.pbRecurrence.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRecurrence.TabIndex = 13
        Me.pbRecurrence.TabStop = False
        '
        'lblRecurrence
        '
        Me.lblRecurrence.AutoSize = True
        Me.lblRecurrence.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecurrence.Location = New System.Drawing.Point(12, 139)
        Me.lblRecurrence.Name = "lblRecurrence"
        Me.lblRecurrence.Size = New System.Drawing.Size(233, 29)
        Me.lblRecurrence.TabIndex = 14
        Me.lblRecurrence.Text = "Recurrence Relation"
        '
        'frmCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(888, 588)
        Me.Controls.Add(Me.lblRecurrence)
        Me.Controls.Add(Me.pbRecurrence)
        Me.Controls.Add(Me.txtRec)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pbImage)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.txtx2)
        Me.Controls.Add(Me.txtn2)
        Me.Controls.Add(Me.txtx)
        Me.Controls.Add(Me.lblx)
        Me.Controls.Add(Me.txtResults)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblm)
        Me.Controls.Add(Me.lbln)
        Me.Controls.Add(Me.txtm)
        Me.Controls.Add(Me.txtn)
        Me.Name = "frmCalculator"
        Me.Text = "Calculator"
        CType(Me.pbImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRecurrence, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtn As TextBox
    Friend WithEvents txtm As TextBox
    Friend WithEvents lbln As Label
    Friend WithEvents lblm As Label
    Friend WithEvents btnCalculate As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents txtResults As TextBox
    Friend WithEvents lblx As Label
    Friend WithEvents txtx As TextBox
    Friend WithEvents txtn2 As TextBox
    Friend WithEvents txtx2 As TextBox
    Friend WithEvents btnStop As Button
    Friend WithEvents pbImage As PictureBox
    Friend WithEvents lblTitle As Label
    Friend WithEvents btnClear As Button
    Friend WithEvents txtRec As TextBox
    Friend WithEvents pbRecurrence As PictureBox
    Friend WithEvents lblRecurrence As Label
End Class
