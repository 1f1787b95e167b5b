<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ubernoob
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(176, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(158, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "How To Save Your Project"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(340, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(158, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "How To Open Your Project"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(158, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "How To Create A Project"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 41)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(201, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "How To Add Buttons And Other Items"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"How To Create A Project", "==============================", "1. You will need to open Microsoft Visual Basic 2005.", "2. Click File> New Project", "3. Click Windows Application", "4. Name The APP", "5. Hit ""ok"""})
        Me.ListBox1.Location = New System.Drawing.Point(12, 69)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(651, 329)
        Me.ListBox1.TabIndex = 5
        Me.ListBox1.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(219, 40)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(230, 23)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "How To Make Buttons Show A Message"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Items.AddRange(New Object() {"1. Once you have completed what you wanted to accomplish, you might want to save your work.", "2. To do this, you will see 2 blue save disks. Hit the first one (looks like 1 disk) t" & _
                        "o save small work.", "3. Click the 2nd one (Looks like 3 disks) to save the project. The first time you do it, " & _
                        "it will ask you for a name,", "just type the name (optional) and hit ok to save."})
        Me.ListBox2.Location = New System.Drawing.Point(12, 70)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(651, 329)
        Me.ListBox2.TabIndex = 7
        Me.ListBox2.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Items.AddRange(New Object() {"1. To open your project, first open VB.", "2. Then hit the little folder with an arrow at the top.", "3. You will automatically be taken to the projects folder.", "4. Double-Click on the folder with your project and you will see 2 items.", "5. one of the items will be a folder and the other will be your project.", "6. Double-Click on your project item to open it."})
        Me.ListBox3.Location = New System.Drawing.Point(12, 69)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(651, 329)
        Me.ListBox3.TabIndex = 8
        Me.ListBox3.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Items.AddRange(New Object() {"Once you have your main project form, you will probably want it to have something oth" & _
                        "er than a blank form. ", "So, on the left of the VB window, you should see a little tab named ""Toolbox"".", "If you hover your mouse over the tab, it should open up, and there will be options.", "To get them on your form, you click-and-drag them on there and then you can resize " & _
                        "from there."})
        Me.ListBox4.Location = New System.Drawing.Point(12, 69)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(651, 329)
        Me.ListBox4.TabIndex = 9
        Me.ListBox4.Visible = False
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Items.AddRange(New Object() {"This is very easy, once you have your button placed and resized on the form, I will mak" & _
                        "e it have an action.", "We will make your button have a pop-up message when you click on it. ", "", "First, double-click on the button. It will bring you to a page with a bunch of wor" & _
                        "ds. Dont be scared, this is where you will write the code.", "Second, just type this right where your marker is :", "", "Messagebox.show(""Your Text Goes Here"")"})
        Me.ListBox5.Location = New System.Drawing.Point(12, 69)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(651, 329)
        Me.ListBox5.TabIndex = 10
        Me.ListBox5.Visible = False
        '
        'ubernoob
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 413)
        Me.Controls.Add(Me.ListBox5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "ubernoob"
        Me.Text = "Uber Noob"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
End Class
