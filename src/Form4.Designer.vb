<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Cover = New System.Windows.Forms.Button
        Me.Introduction = New System.Windows.Forms.Button
        Me.Index = New System.Windows.Forms.Button
        Me.C1 = New System.Windows.Forms.Button
        Me.C2 = New System.Windows.Forms.Button
        Me.C13 = New System.Windows.Forms.Button
        Me.C3 = New System.Windows.Forms.Button
        Me.C4 = New System.Windows.Forms.Button
        Me.C5 = New System.Windows.Forms.Button
        Me.C6 = New System.Windows.Forms.Button
        Me.C7 = New System.Windows.Forms.Button
        Me.C8 = New System.Windows.Forms.Button
        Me.C9 = New System.Windows.Forms.Button
        Me.C10 = New System.Windows.Forms.Button
        Me.C11 = New System.Windows.Forms.Button
        Me.C12 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.C14 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Full = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Cover
        '
        Me.Cover.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cover.Location = New System.Drawing.Point(15, 206)
        Me.Cover.Name = "Cover"
        Me.Cover.Size = New System.Drawing.Size(75, 23)
        Me.Cover.TabIndex = 0
        Me.Cover.Text = "Cover"
        Me.Cover.UseVisualStyleBackColor = True
        Me.Cover.Visible = False
        '
        'Introduction
        '
        Me.Introduction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Introduction.Location = New System.Drawing.Point(15, 278)
        Me.Introduction.Name = "Introduction"
        Me.Introduction.Size = New System.Drawing.Size(75, 23)
        Me.Introduction.TabIndex = 1
        Me.Introduction.Text = "Introduction"
        Me.Introduction.UseVisualStyleBackColor = True
        Me.Introduction.Visible = False
        '
        'Index
        '
        Me.Index.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Index.Location = New System.Drawing.Point(15, 351)
        Me.Index.Name = "Index"
        Me.Index.Size = New System.Drawing.Size(75, 23)
        Me.Index.TabIndex = 2
        Me.Index.Text = "Index"
        Me.Index.UseVisualStyleBackColor = True
        Me.Index.Visible = False
        '
        'C1
        '
        Me.C1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C1.Location = New System.Drawing.Point(173, 90)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(400, 23)
        Me.C1.TabIndex = 3
        Me.C1.Text = "Basics of English أساسيات اللغة الانجليزية"
        Me.C1.UseVisualStyleBackColor = True
        '
        'C2
        '
        Me.C2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C2.Location = New System.Drawing.Point(173, 119)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(400, 23)
        Me.C2.TabIndex = 4
        Me.C2.Text = "English Pronouns الضمائر"
        Me.C2.UseVisualStyleBackColor = True
        '
        'C13
        '
        Me.C13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C13.Location = New System.Drawing.Point(173, 438)
        Me.C13.Name = "C13"
        Me.C13.Size = New System.Drawing.Size(400, 23)
        Me.C13.TabIndex = 5
        Me.C13.Text = "Irregular Verbs الأفعال الشاذة"
        Me.C13.UseVisualStyleBackColor = True
        '
        'C3
        '
        Me.C3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C3.Location = New System.Drawing.Point(173, 148)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(400, 23)
        Me.C3.TabIndex = 6
        Me.C3.Text = "Auxiliary Verbs الأفعال المساعدة"
        Me.C3.UseVisualStyleBackColor = True
        '
        'C4
        '
        Me.C4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C4.Location = New System.Drawing.Point(173, 177)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(400, 23)
        Me.C4.TabIndex = 7
        Me.C4.Text = "English Verbs قواعد الأفعال"
        Me.C4.UseVisualStyleBackColor = True
        '
        'C5
        '
        Me.C5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C5.Location = New System.Drawing.Point(173, 206)
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(400, 23)
        Me.C5.TabIndex = 8
        Me.C5.Text = "English Nouns قواعد الأسماء"
        Me.C5.UseVisualStyleBackColor = True
        '
        'C6
        '
        Me.C6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C6.Location = New System.Drawing.Point(173, 235)
        Me.C6.Name = "C6"
        Me.C6.Size = New System.Drawing.Size(400, 23)
        Me.C6.TabIndex = 9
        Me.C6.Text = "English Adjectives قواعد الصفات"
        Me.C6.UseVisualStyleBackColor = True
        '
        'C7
        '
        Me.C7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C7.Location = New System.Drawing.Point(173, 264)
        Me.C7.Name = "C7"
        Me.C7.Size = New System.Drawing.Size(400, 23)
        Me.C7.TabIndex = 10
        Me.C7.Text = "English Conjunctions أدوات العطف"
        Me.C7.UseVisualStyleBackColor = True
        '
        'C8
        '
        Me.C8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C8.Location = New System.Drawing.Point(173, 293)
        Me.C8.Name = "C8"
        Me.C8.Size = New System.Drawing.Size(400, 23)
        Me.C8.TabIndex = 11
        Me.C8.Text = "English Prepositions حروف الجر"
        Me.C8.UseVisualStyleBackColor = True
        '
        'C9
        '
        Me.C9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C9.Location = New System.Drawing.Point(173, 322)
        Me.C9.Name = "C9"
        Me.C9.Size = New System.Drawing.Size(400, 23)
        Me.C9.TabIndex = 12
        Me.C9.Text = "Passive المبني للمجهول"
        Me.C9.UseVisualStyleBackColor = True
        '
        'C10
        '
        Me.C10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C10.Location = New System.Drawing.Point(173, 351)
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(400, 23)
        Me.C10.TabIndex = 13
        Me.C10.Text = "Negative النفي"
        Me.C10.UseVisualStyleBackColor = True
        '
        'C11
        '
        Me.C11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C11.Location = New System.Drawing.Point(173, 380)
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(400, 23)
        Me.C11.TabIndex = 14
        Me.C11.Text = "English Questions تكوين السؤال"
        Me.C11.UseVisualStyleBackColor = True
        '
        'C12
        '
        Me.C12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C12.Location = New System.Drawing.Point(173, 409)
        Me.C12.Name = "C12"
        Me.C12.Size = New System.Drawing.Size(400, 23)
        Me.C12.TabIndex = 15
        Me.C12.Text = "Additional Grammar قواعد إضافية"
        Me.C12.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(108, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Chapter 1:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(108, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Chapter 2:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(108, 153)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Chapter 3:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(108, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Chapter 4:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(108, 211)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Chapter 5:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(108, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Chapter 6:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(108, 269)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Chapter 7:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(108, 298)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 13)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Chapter 8:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(108, 327)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Chapter 9:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(108, 356)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 13)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Chapter 10:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(108, 385)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Chapter 11:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(108, 414)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Chapter 12:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(108, 443)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Chapter 13:"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(173, 542)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(400, 23)
        Me.Button1.TabIndex = 29
        Me.Button1.Text = "Exit"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(15, 12)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(558, 72)
        Me.WebBrowser1.TabIndex = 32
        Me.WebBrowser1.TabStop = False
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'C14
        '
        Me.C14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C14.Location = New System.Drawing.Point(173, 467)
        Me.C14.Name = "C14"
        Me.C14.Size = New System.Drawing.Size(400, 23)
        Me.C14.TabIndex = 33
        Me.C14.Text = "Common Words الكلمات الشائعة"
        Me.C14.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(108, 472)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 13)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Chapter 14:"
        '
        'Full
        '
        Me.Full.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Full.Location = New System.Drawing.Point(173, 496)
        Me.Full.Name = "Full"
        Me.Full.Size = New System.Drawing.Size(400, 23)
        Me.Full.TabIndex = 35
        Me.Full.Text = "Full Book الكتاب كاملاً"
        Me.Full.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(589, 577)
        Me.Controls.Add(Me.Full)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.C14)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.C12)
        Me.Controls.Add(Me.C11)
        Me.Controls.Add(Me.C10)
        Me.Controls.Add(Me.C9)
        Me.Controls.Add(Me.C8)
        Me.Controls.Add(Me.C7)
        Me.Controls.Add(Me.C6)
        Me.Controls.Add(Me.C5)
        Me.Controls.Add(Me.C4)
        Me.Controls.Add(Me.C3)
        Me.Controls.Add(Me.C13)
        Me.Controls.Add(Me.C2)
        Me.Controls.Add(Me.C1)
        Me.Controls.Add(Me.Index)
        Me.Controls.Add(Me.Introduction)
        Me.Controls.Add(Me.Cover)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.Opacity = 0.9
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Express English"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cover As System.Windows.Forms.Button
    Friend WithEvents Introduction As System.Windows.Forms.Button
    Friend WithEvents Index As System.Windows.Forms.Button
    Friend WithEvents C1 As System.Windows.Forms.Button
    Friend WithEvents C2 As System.Windows.Forms.Button
    Friend WithEvents C13 As System.Windows.Forms.Button
    Friend WithEvents C3 As System.Windows.Forms.Button
    Friend WithEvents C4 As System.Windows.Forms.Button
    Friend WithEvents C5 As System.Windows.Forms.Button
    Friend WithEvents C6 As System.Windows.Forms.Button
    Friend WithEvents C7 As System.Windows.Forms.Button
    Friend WithEvents C8 As System.Windows.Forms.Button
    Friend WithEvents C9 As System.Windows.Forms.Button
    Friend WithEvents C10 As System.Windows.Forms.Button
    Friend WithEvents C11 As System.Windows.Forms.Button
    Friend WithEvents C12 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents C14 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Full As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
