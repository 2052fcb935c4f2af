<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTicTacToe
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
        Me.tblMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.tblTopRow = New System.Windows.Forms.TableLayoutPanel()
        Me.optTwoPlayer = New System.Windows.Forms.RadioButton()
        Me.optPlayAgainstComputer = New System.Windows.Forms.RadioButton()
        Me.lblTurn = New System.Windows.Forms.Label()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.tblMain.SuspendLayout()
        Me.tblTopRow.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblMain
        '
        Me.tblMain.ColumnCount = 3
        Me.tblMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33332!))
        Me.tblMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tblMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tblMain.Controls.Add(Me.btn1, 0, 1)
        Me.tblMain.Controls.Add(Me.btn2, 1, 1)
        Me.tblMain.Controls.Add(Me.btn3, 2, 1)
        Me.tblMain.Controls.Add(Me.btn4, 0, 2)
        Me.tblMain.Controls.Add(Me.btn5, 1, 2)
        Me.tblMain.Controls.Add(Me.btn6, 2, 2)
        Me.tblMain.Controls.Add(Me.btn7, 0, 3)
        Me.tblMain.Controls.Add(Me.btn8, 1, 3)
        Me.tblMain.Controls.Add(Me.btn9, 2, 3)
        Me.tblMain.Controls.Add(Me.tblTopRow, 0, 0)
        Me.tblMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblMain.Location = New System.Drawing.Point(0, 0)
        Me.tblMain.Name = "tblMain"
        Me.tblMain.RowCount = 4
        Me.tblMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.05639!))
        Me.tblMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.64787!))
        Me.tblMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.64787!))
        Me.tblMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.64787!))
        Me.tblMain.Size = New System.Drawing.Size(1273, 1031)
        Me.tblMain.TabIndex = 0
        '
        'btn1
        '
        Me.btn1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Location = New System.Drawing.Point(3, 147)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(418, 289)
        Me.btn1.TabIndex = 0
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Location = New System.Drawing.Point(427, 147)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(418, 289)
        Me.btn2.TabIndex = 1
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Location = New System.Drawing.Point(851, 147)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(419, 289)
        Me.btn3.TabIndex = 2
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Location = New System.Drawing.Point(3, 442)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(418, 289)
        Me.btn4.TabIndex = 3
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Location = New System.Drawing.Point(427, 442)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(418, 289)
        Me.btn5.TabIndex = 4
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Location = New System.Drawing.Point(851, 442)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(419, 289)
        Me.btn6.TabIndex = 5
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn7
        '
        Me.btn7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Location = New System.Drawing.Point(3, 737)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(418, 291)
        Me.btn7.TabIndex = 6
        Me.btn7.UseVisualStyleBackColor = True
        '
        'btn8
        '
        Me.btn8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Location = New System.Drawing.Point(427, 737)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(418, 291)
        Me.btn8.TabIndex = 7
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btn9
        '
        Me.btn9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Location = New System.Drawing.Point(851, 737)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(419, 291)
        Me.btn9.TabIndex = 8
        Me.btn9.UseVisualStyleBackColor = True
        '
        'tblTopRow
        '
        Me.tblTopRow.ColumnCount = 5
        Me.tblMain.SetColumnSpan(Me.tblTopRow, 3)
        Me.tblTopRow.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.60208!))
        Me.tblTopRow.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.36947!))
        Me.tblTopRow.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.5368!))
        Me.tblTopRow.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.39802!))
        Me.tblTopRow.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.09364!))
        Me.tblTopRow.Controls.Add(Me.optTwoPlayer, 0, 0)
        Me.tblTopRow.Controls.Add(Me.optPlayAgainstComputer, 1, 0)
        Me.tblTopRow.Controls.Add(Me.lblTurn, 2, 0)
        Me.tblTopRow.Controls.Add(Me.btnStart, 3, 0)
        Me.tblTopRow.Controls.Add(Me.lblMsg, 4, 0)
        Me.tblTopRow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblTopRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTopRow.Location = New System.Drawing.Point(3, 3)
        Me.tblTopRow.Name = "tblTopRow"
        Me.tblTopRow.RowCount = 1
        Me.tblTopRow.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tblTopRow.Size = New System.Drawing.Size(1267, 138)
        Me.tblTopRow.TabIndex = 9
        '
        'optTwoPlayer
        '
        Me.optTwoPlayer.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optTwoPlayer.AutoSize = True
        Me.optTwoPlayer.Checked = True
        Me.optTwoPlayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTwoPlayer.Location = New System.Drawing.Point(3, 48)
        Me.optTwoPlayer.Name = "optTwoPlayer"
        Me.optTwoPlayer.Size = New System.Drawing.Size(166, 41)
        Me.optTwoPlayer.TabIndex = 0
        Me.optTwoPlayer.TabStop = True
        Me.optTwoPlayer.Text = "Two Player"
        Me.optTwoPlayer.UseVisualStyleBackColor = True
        '
        'optPlayAgainstComputer
        '
        Me.optPlayAgainstComputer.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optPlayAgainstComputer.AutoSize = True
        Me.optPlayAgainstComputer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPlayAgainstComputer.Location = New System.Drawing.Point(175, 48)
        Me.optPlayAgainstComputer.Name = "optPlayAgainstComputer"
        Me.optPlayAgainstComputer.Size = New System.Drawing.Size(311, 41)
        Me.optPlayAgainstComputer.TabIndex = 1
        Me.optPlayAgainstComputer.Text = "Play VS Computer"
        Me.optPlayAgainstComputer.UseVisualStyleBackColor = True
        '
        'lblTurn
        '
        Me.lblTurn.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTurn.BackColor = System.Drawing.Color.PapayaWhip
        Me.lblTurn.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurn.Location = New System.Drawing.Point(496, 7)
        Me.lblTurn.Name = "lblTurn"
        Me.lblTurn.Size = New System.Drawing.Size(228, 124)
        Me.lblTurn.TabIndex = 2
        Me.lblTurn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnStart
        '
        Me.btnStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStart.Location = New System.Drawing.Point(730, 38)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(214, 62)
        Me.btnStart.TabIndex = 3
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(950, 0)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(314, 138)
        Me.lblMsg.TabIndex = 4
        '
        'frmTicTacToe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1273, 1031)
        Me.Controls.Add(Me.tblMain)
        Me.Name = "frmTicTacToe"
        Me.Text = "TicTacToe"
        Me.tblMain.ResumeLayout(False)
        Me.tblTopRow.ResumeLayout(False)
        Me.tblTopRow.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblMain As TableLayoutPanel
    Friend WithEvents btn1 As Button
    Friend WithEvents btn2 As Button
    Friend WithEvents btn3 As Button
    Friend WithEvents btn4 As Button
    Friend WithEvents btn5 As Button
    Friend WithEvents btn6 As Button
    Friend WithEvents btn7 As Button
    Friend WithEvents btn8 As Button
    Friend WithEvents btn9 As Button
    Friend WithEvents tblTopRow As TableLayoutPanel
    Friend WithEvents optTwoPlayer As RadioButton
    Friend WithEvents optPlayAgainstComputer As RadioButton
    Friend WithEvents lblTurn As Label
    Friend WithEvents btnStart As Button
    Friend WithEvents lblMsg As Label
End Class
