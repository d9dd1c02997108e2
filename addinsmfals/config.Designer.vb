<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class config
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(config))
        Me.btnOK = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.sldrPrediction = New System.Windows.Forms.TrackBar
        Me.cmbALS_RLSMLS = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.chkALS_LTP = New System.Windows.Forms.CheckBox
        Me.chkALS_ISC = New System.Windows.Forms.CheckBox
        Me.chkALS_APO = New System.Windows.Forms.CheckBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sldrPrediction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(220, 321)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(97, 29)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Text = "Save"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(440, 95)
        Me.Panel1.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(65, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "MP4 ALS Configuration"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(49, 46)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sldrPrediction)
        Me.GroupBox1.Controls.Add(Me.cmbALS_RLSMLS)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.chkALS_LTP)
        Me.GroupBox1.Controls.Add(Me.chkALS_ISC)
        Me.GroupBox1.Controls.Add(Me.chkALS_APO)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 101)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 214)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Config"
        '
        'sldrPrediction
        '
        Me.sldrPrediction.Location = New System.Drawing.Point(263, 117)
        Me.sldrPrediction.Name = "sldrPrediction"
        Me.sldrPrediction.Size = New System.Drawing.Size(157, 45)
        Me.sldrPrediction.TabIndex = 14
        '
        'cmbALS_RLSMLS
        '
        Me.cmbALS_RLSMLS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbALS_RLSMLS.FormattingEnabled = True
        Me.cmbALS_RLSMLS.Items.AddRange(New Object() {"No RLSMLS", "Quick", "Medium", "Best"})
        Me.cmbALS_RLSMLS.Location = New System.Drawing.Point(272, 175)
        Me.cmbALS_RLSMLS.Name = "cmbALS_RLSMLS"
        Me.cmbALS_RLSMLS.Size = New System.Drawing.Size(123, 22)
        Me.cmbALS_RLSMLS.TabIndex = 13
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(45, 180)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(83, 14)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "RLSMLS Mode"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(45, 124)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(96, 14)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "Prediction Order"
        '
        'chkALS_LTP
        '
        Me.chkALS_LTP.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkALS_LTP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkALS_LTP.Location = New System.Drawing.Point(45, 87)
        Me.chkALS_LTP.Name = "chkALS_LTP"
        Me.chkALS_LTP.Size = New System.Drawing.Size(241, 24)
        Me.chkALS_LTP.TabIndex = 10
        Me.chkALS_LTP.Text = "Long Term Prediction"
        Me.chkALS_LTP.UseVisualStyleBackColor = True
        '
        'chkALS_ISC
        '
        Me.chkALS_ISC.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkALS_ISC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkALS_ISC.Location = New System.Drawing.Point(45, 51)
        Me.chkALS_ISC.Name = "chkALS_ISC"
        Me.chkALS_ISC.Size = New System.Drawing.Size(241, 24)
        Me.chkALS_ISC.TabIndex = 9
        Me.chkALS_ISC.Text = "Independent Stereo Coding"
        Me.chkALS_ISC.UseVisualStyleBackColor = True
        '
        'chkALS_APO
        '
        Me.chkALS_APO.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkALS_APO.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkALS_APO.Location = New System.Drawing.Point(45, 17)
        Me.chkALS_APO.Name = "chkALS_APO"
        Me.chkALS_APO.Size = New System.Drawing.Size(241, 24)
        Me.chkALS_APO.TabIndex = 8
        Me.chkALS_APO.Text = "Adaptive Prediction Order"
        Me.chkALS_APO.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(323, 321)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(97, 29)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(438, 363)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "config"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Config"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.sldrPrediction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents sldrPrediction As System.Windows.Forms.TrackBar
    Friend WithEvents cmbALS_RLSMLS As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents chkALS_LTP As System.Windows.Forms.CheckBox
    Friend WithEvents chkALS_ISC As System.Windows.Forms.CheckBox
    Friend WithEvents chkALS_APO As System.Windows.Forms.CheckBox
End Class
