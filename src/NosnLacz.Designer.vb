<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class NosnLacz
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblNazwa_ns = New System.Windows.Forms.Label()
        Me.txbNazwa_ns = New System.Windows.Forms.TextBox()
        Me.lblFs = New System.Windows.Forms.Label()
        Me.txbFs = New System.Windows.Forms.TextBox()
        Me.lblkN1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblNazwa_nf = New System.Windows.Forms.Label()
        Me.txbNazwa_nf = New System.Windows.Forms.TextBox()
        Me.lblFp = New System.Windows.Forms.Label()
        Me.txbFp = New System.Windows.Forms.TextBox()
        Me.lblkN2 = New System.Windows.Forms.Label()
        Me.btnWroc = New System.Windows.Forms.Button()
        Me.btnDalej = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.lblNazwa_ns)
        Me.GroupBox1.Controls.Add(Me.txbNazwa_ns)
        Me.GroupBox1.Controls.Add(Me.lblFs)
        Me.GroupBox1.Controls.Add(Me.txbFs)
        Me.GroupBox1.Controls.Add(Me.lblkN1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 110)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Łączniki środników"
        '
        'lblNazwa_ns
        '
        Me.lblNazwa_ns.AutoSize = True
        Me.lblNazwa_ns.Location = New System.Drawing.Point(16, 34)
        Me.lblNazwa_ns.Name = "lblNazwa_ns"
        Me.lblNazwa_ns.Size = New System.Drawing.Size(54, 19)
        Me.lblNazwa_ns.TabIndex = 1
        Me.lblNazwa_ns.Text = "Nazwa"
        '
        'txbNazwa_ns
        '
        Me.txbNazwa_ns.Location = New System.Drawing.Point(140, 30)
        Me.txbNazwa_ns.Name = "txbNazwa_ns"
        Me.txbNazwa_ns.Size = New System.Drawing.Size(400, 27)
        Me.txbNazwa_ns.TabIndex = 2
        '
        'lblFs
        '
        Me.lblFs.AutoSize = True
        Me.lblFs.Location = New System.Drawing.Point(16, 72)
        Me.lblFs.Name = "lblFs"
        Me.lblFs.Size = New System.Drawing.Size(100, 19)
        Me.lblFs.TabIndex = 3
        Me.lblFs.Text = "Nośność Fs"
        '
        'txbFs
        '
        Me.txbFs.Location = New System.Drawing.Point(140, 68)
        Me.txbFs.Name = "txbFs"
        Me.txbFs.Size = New System.Drawing.Size(70, 27)
        Me.txbFs.TabIndex = 4
        Me.txbFs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblkN1
        '
        Me.lblkN1.AutoSize = True
        Me.lblkN1.Location = New System.Drawing.Point(216, 72)
        Me.lblkN1.Name = "lblkN1"
        Me.lblkN1.Size = New System.Drawing.Size(25, 19)
        Me.lblkN1.TabIndex = 5
        Me.lblkN1.Text = "kN"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.lblNazwa_nf)
        Me.GroupBox2.Controls.Add(Me.txbNazwa_nf)
        Me.GroupBox2.Controls.Add(Me.lblFp)
        Me.GroupBox2.Controls.Add(Me.txbFp)
        Me.GroupBox2.Controls.Add(Me.lblkN2)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 140)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(560, 110)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Łączniki szerokiego pasa"
        '
        'lblNazwa_nf
        '
        Me.lblNazwa_nf.AutoSize = True
        Me.lblNazwa_nf.Location = New System.Drawing.Point(16, 34)
        Me.lblNazwa_nf.Name = "lblNazwa_nf"
        Me.lblNazwa_nf.Size = New System.Drawing.Size(54, 19)
        Me.lblNazwa_nf.TabIndex = 7
        Me.lblNazwa_nf.Text = "Nazwa"
        '
        'txbNazwa_nf
        '
        Me.txbNazwa_nf.Location = New System.Drawing.Point(140, 30)
        Me.txbNazwa_nf.Name = "txbNazwa_nf"
        Me.txbNazwa_nf.Size = New System.Drawing.Size(400, 27)
        Me.txbNazwa_nf.TabIndex = 8
        '
        'lblFp
        '
        Me.lblFp.AutoSize = True
        Me.lblFp.Location = New System.Drawing.Point(16, 72)
        Me.lblFp.Name = "lblFp"
        Me.lblFp.Size = New System.Drawing.Size(100, 19)
        Me.lblFp.TabIndex = 9
        Me.lblFp.Text = "Nośność Fp"
        '
        'txbFp
        '
        Me.txbFp.Location = New System.Drawing.Point(140, 68)
        Me.txbFp.Name = "txbFp"
        Me.txbFp.Size = New System.Drawing.Size(70, 27)
        Me.txbFp.TabIndex = 10
        Me.txbFp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblkN2
        '
        Me.lblkN2.AutoSize = True
        Me.lblkN2.Location = New System.Drawing.Point(216, 72)
        Me.lblkN2.Name = "lblkN2"
        Me.lblkN2.Size = New System.Drawing.Size(25, 19)
        Me.lblkN2.TabIndex = 11
        Me.lblkN2.Text = "kN"
        '
        'btnWroc
        '
        Me.btnWroc.BackColor = System.Drawing.Color.Silver
        Me.btnWroc.Location = New System.Drawing.Point(16, 270)
        Me.btnWroc.Name = "btnWroc"
        Me.btnWroc.Size = New System.Drawing.Size(117, 33)
        Me.btnWroc.TabIndex = 12
        Me.btnWroc.Text = "Wróć"
        Me.btnWroc.UseVisualStyleBackColor = False
        '
        'btnDalej
        '
        Me.btnDalej.BackColor = System.Drawing.Color.Silver
        Me.btnDalej.Location = New System.Drawing.Point(459, 270)
        Me.btnDalej.Name = "btnDalej"
        Me.btnDalej.Size = New System.Drawing.Size(117, 33)
        Me.btnDalej.TabIndex = 13
        Me.btnDalej.Text = "Dalej..."
        Me.btnDalej.UseVisualStyleBackColor = False
        '
        'NosnLacz
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(592, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnDalej)
        Me.Controls.Add(Me.btnWroc)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NosnLacz"
        Me.Text = "Łączniki"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lblNazwa_ns As Label
    Friend WithEvents txbNazwa_ns As TextBox
    Friend WithEvents lblFs As Label
    Friend WithEvents txbFs As TextBox
    Friend WithEvents lblkN1 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents lblNazwa_nf As Label
    Friend WithEvents txbNazwa_nf As TextBox
    Friend WithEvents lblFp As Label
    Friend WithEvents txbFp As TextBox
    Friend WithEvents lblkN2 As Label
    Friend WithEvents btnWroc As Button
    Friend WithEvents btnDalej As Button
End Class
