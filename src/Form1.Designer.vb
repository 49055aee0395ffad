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
        Me.chkPlanar = New System.Windows.Forms.CheckBox()
        Me.chkCylindrical = New System.Windows.Forms.CheckBox()
        Me.chkSpherical = New System.Windows.Forms.CheckBox()
        Me.chkConical = New System.Windows.Forms.CheckBox()
        Me.chkBSpline = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'chkPlanar
        '
        Me.chkPlanar.AutoSize = True
        Me.chkPlanar.Checked = True
        Me.chkPlanar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPlanar.Font = New System.Drawing.Font("Eras Medium ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlanar.Location = New System.Drawing.Point(12, 12)
        Me.chkPlanar.Name = "chkPlanar"
        Me.chkPlanar.Size = New System.Drawing.Size(68, 22)
        Me.chkPlanar.TabIndex = 0
        Me.chkPlanar.Text = "Planar"
        Me.chkPlanar.UseVisualStyleBackColor = True
        '
        'chkCylindrical
        '
        Me.chkCylindrical.AutoSize = True
        Me.chkCylindrical.Checked = True
        Me.chkCylindrical.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCylindrical.Font = New System.Drawing.Font("Eras Medium ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCylindrical.Location = New System.Drawing.Point(12, 36)
        Me.chkCylindrical.Name = "chkCylindrical"
        Me.chkCylindrical.Size = New System.Drawing.Size(93, 22)
        Me.chkCylindrical.TabIndex = 1
        Me.chkCylindrical.Text = "Cylindrical"
        Me.chkCylindrical.UseVisualStyleBackColor = True
        '
        'chkSpherical
        '
        Me.chkSpherical.AutoSize = True
        Me.chkSpherical.Checked = True
        Me.chkSpherical.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSpherical.Font = New System.Drawing.Font("Eras Medium ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSpherical.Location = New System.Drawing.Point(12, 60)
        Me.chkSpherical.Name = "chkSpherical"
        Me.chkSpherical.Size = New System.Drawing.Size(86, 22)
        Me.chkSpherical.TabIndex = 2
        Me.chkSpherical.Text = "Spherical"
        Me.chkSpherical.UseVisualStyleBackColor = True
        '
        'chkConical
        '
        Me.chkConical.AutoSize = True
        Me.chkConical.Checked = True
        Me.chkConical.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkConical.Font = New System.Drawing.Font("Eras Medium ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkConical.Location = New System.Drawing.Point(12, 84)
        Me.chkConical.Name = "chkConical"
        Me.chkConical.Size = New System.Drawing.Size(75, 22)
        Me.chkConical.TabIndex = 3
        Me.chkConical.Text = "Conical"
        Me.chkConical.UseVisualStyleBackColor = True
        '
        'chkBSpline
        '
        Me.chkBSpline.AutoSize = True
        Me.chkBSpline.Checked = True
        Me.chkBSpline.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBSpline.Font = New System.Drawing.Font("Eras Medium ITC", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBSpline.Location = New System.Drawing.Point(12, 108)
        Me.chkBSpline.Name = "chkBSpline"
        Me.chkBSpline.Size = New System.Drawing.Size(75, 22)
        Me.chkBSpline.TabIndex = 4
        Me.chkBSpline.Text = "BSpline"
        Me.chkBSpline.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 140)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(109, 13)
        Me.LinkLabel1.TabIndex = 5
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.ZenriLio.com"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(130, 165)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.chkBSpline)
        Me.Controls.Add(Me.chkConical)
        Me.Controls.Add(Me.chkSpherical)
        Me.Controls.Add(Me.chkCylindrical)
        Me.Controls.Add(Me.chkPlanar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.Text = "Show Hide Surfaces"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkPlanar As System.Windows.Forms.CheckBox
    Friend WithEvents chkCylindrical As System.Windows.Forms.CheckBox
    Friend WithEvents chkSpherical As System.Windows.Forms.CheckBox
    Friend WithEvents chkConical As System.Windows.Forms.CheckBox
    Friend WithEvents chkBSpline As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
