<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHome
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHome))
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnTodaysAppointments = New System.Windows.Forms.Button
        Me.btnViewEditServices = New System.Windows.Forms.Button
        Me.btnViewEditProducts = New System.Windows.Forms.Button
        Me.btnViewEditClients = New System.Windows.Forms.Button
        Me.btnViewEditSalesTickets = New System.Windows.Forms.Button
        Me.btnViewPrintManual = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, -24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 27)
        Me.Label1.TabIndex = 109
        Me.Label1.Text = "Tasks"
        '
        'btnTodaysAppointments
        '
        Me.btnTodaysAppointments.Image = My.Resources.Resources.appts
        Me.btnTodaysAppointments.Location = New System.Drawing.Point(12, 128)
        Me.btnTodaysAppointments.Name = "btnTodaysAppointments"
        Me.btnTodaysAppointments.Size = New System.Drawing.Size(241, 62)
        Me.btnTodaysAppointments.TabIndex = 0
        Me.btnTodaysAppointments.Text = "Today's Appointments"
        Me.btnTodaysAppointments.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTodaysAppointments.UseVisualStyleBackColor = True
        '
        'btnViewEditServices
        '
        Me.btnViewEditServices.BackColor = System.Drawing.Color.Transparent
        Me.btnViewEditServices.Image = My.Resources.Resources.services
        Me.btnViewEditServices.Location = New System.Drawing.Point(12, 264)
        Me.btnViewEditServices.Name = "btnViewEditServices"
        Me.btnViewEditServices.Size = New System.Drawing.Size(241, 62)
        Me.btnViewEditServices.TabIndex = 4
        Me.btnViewEditServices.Text = "View/Edit Services"
        Me.btnViewEditServices.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnViewEditServices.UseVisualStyleBackColor = False
        '
        'btnViewEditProducts
        '
        Me.btnViewEditProducts.Image = My.Resources.Resources.products
        Me.btnViewEditProducts.Location = New System.Drawing.Point(337, 128)
        Me.btnViewEditProducts.Name = "btnViewEditProducts"
        Me.btnViewEditProducts.Size = New System.Drawing.Size(241, 62)
        Me.btnViewEditProducts.TabIndex = 1
        Me.btnViewEditProducts.Text = "View/Edit Products"
        Me.btnViewEditProducts.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnViewEditProducts.UseVisualStyleBackColor = True
        '
        'btnViewEditClients
        '
        Me.btnViewEditClients.Image = My.Resources.Resources.clients
        Me.btnViewEditClients.Location = New System.Drawing.Point(12, 196)
        Me.btnViewEditClients.Name = "btnViewEditClients"
        Me.btnViewEditClients.Size = New System.Drawing.Size(241, 62)
        Me.btnViewEditClients.TabIndex = 2
        Me.btnViewEditClients.Text = "View/Edit Clients"
        Me.btnViewEditClients.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnViewEditClients.UseVisualStyleBackColor = True
        '
        'btnViewEditSalesTickets
        '
        Me.btnViewEditSalesTickets.Image = My.Resources.Resources.sales
        Me.btnViewEditSalesTickets.Location = New System.Drawing.Point(337, 196)
        Me.btnViewEditSalesTickets.Name = "btnViewEditSalesTickets"
        Me.btnViewEditSalesTickets.Size = New System.Drawing.Size(241, 62)
        Me.btnViewEditSalesTickets.TabIndex = 3
        Me.btnViewEditSalesTickets.Text = "Enter/Edit Sales Tickets"
        Me.btnViewEditSalesTickets.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnViewEditSalesTickets.UseVisualStyleBackColor = True
        '
        'btnViewPrintManual
        '
        Me.btnViewPrintManual.Image = My.Resources.Resources._1008_help__2_
        Me.btnViewPrintManual.Location = New System.Drawing.Point(337, 264)
        Me.btnViewPrintManual.Name = "btnViewPrintManual"
        Me.btnViewPrintManual.Size = New System.Drawing.Size(241, 62)
        Me.btnViewPrintManual.TabIndex = 5
        Me.btnViewPrintManual.Text = "View/Print Manual"
        Me.btnViewPrintManual.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnViewPrintManual.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Image = My.Resources.Resources.ToDoToday
        Me.PictureBox1.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(566, 110)
        Me.PictureBox1.TabIndex = 122
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 333)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(241, 62)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Custom Button"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 401)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(241, 62)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Custom Button"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(337, 333)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(241, 62)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Custom Button"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(337, 401)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(241, 62)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Custom Button"
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'frmHome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.background4
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1932, 1212)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnViewPrintManual)
        Me.Controls.Add(Me.btnViewEditSalesTickets)
        Me.Controls.Add(Me.btnViewEditClients)
        Me.Controls.Add(Me.btnViewEditProducts)
        Me.Controls.Add(Me.btnViewEditServices)
        Me.Controls.Add(Me.btnTodaysAppointments)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHome"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Home"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnTodaysAppointments As System.Windows.Forms.Button
    Friend WithEvents btnViewEditServices As System.Windows.Forms.Button
    Friend WithEvents btnViewEditProducts As System.Windows.Forms.Button
    Friend WithEvents btnViewEditClients As System.Windows.Forms.Button
    Friend WithEvents btnViewEditSalesTickets As System.Windows.Forms.Button
    Friend WithEvents btnViewPrintManual As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
