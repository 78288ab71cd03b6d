<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BMIForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BMIForm))
        feet = New TextBox()
        Panel1 = New Panel()
        inches = New TextBox()
        Label1 = New Label()
        Label2 = New Label()
        pounds = New TextBox()
        BMIeng = New TextBox()
        rateng = New TextBox()
        clrfeet = New Button()
        clrlbs = New Button()
        clrbmieng = New Button()
        Label3 = New Label()
        Label4 = New Label()
        Label5 = New Label()
        Label6 = New Label()
        Label7 = New Label()
        execeng = New Button()
        meters = New TextBox()
        kilograms = New TextBox()
        bmimet = New TextBox()
        clearbmimet = New Button()
        clearkgs = New Button()
        clrmeters = New Button()
        rtb1 = New RichTextBox()
        Label8 = New Label()
        Label9 = New Label()
        Label10 = New Label()
        Label11 = New Label()
        ratmet = New TextBox()
        execmet = New Button()
        Panel2 = New Panel()
        help = New Button()
        Ratings = New Button()
        clearall = New Button()
        SuspendLayout()
        ' 
        ' feet
        ' 
        feet.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        feet.Location = New Point(112, 54)
        feet.Name = "feet"
        feet.Size = New Size(47, 33)
        feet.TabIndex = 0
        feet.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = SystemColors.ActiveCaption
        Panel1.Location = New Point(403, 2)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(6, 308)
        Panel1.TabIndex = 1
        ' 
        ' inches
        ' 
        inches.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        inches.Location = New Point(233, 54)
        inches.Name = "inches"
        inches.Size = New Size(66, 33)
        inches.TabIndex = 2
        inches.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Segoe UI", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(137, 9)
        Label1.Name = "Label1"
        Label1.Size = New Size(114, 32)
        Label1.TabIndex = 3
        Label1.Text = "ENGLISH"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Font = New Font("Segoe UI", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(547, 9)
        Label2.Name = "Label2"
        Label2.Size = New Size(103, 32)
        Label2.TabIndex = 4
        Label2.Text = "METRIC"
        ' 
        ' pounds
        ' 
        pounds.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        pounds.Location = New Point(137, 104)
        pounds.Name = "pounds"
        pounds.Size = New Size(162, 33)
        pounds.TabIndex = 5
        pounds.TextAlign = HorizontalAlignment.Center
        ' 
        ' BMIeng
        ' 
        BMIeng.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BMIeng.Location = New Point(137, 157)
        BMIeng.Name = "BMIeng"
        BMIeng.Size = New Size(162, 33)
        BMIeng.TabIndex = 6
        BMIeng.TextAlign = HorizontalAlignment.Center
        ' 
        ' rateng
        ' 
        rateng.BackColor = Color.White
        rateng.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        rateng.Location = New Point(107, 209)
        rateng.Name = "rateng"
        rateng.ScrollBars = ScrollBars.Horizontal
        rateng.Size = New Size(245, 33)
        rateng.TabIndex = 7
        rateng.TextAlign = HorizontalAlignment.Center
        ' 
        ' clrfeet
        ' 
        clrfeet.BackColor = SystemColors.ControlLight
        clrfeet.FlatStyle = FlatStyle.Popup
        clrfeet.Font = New Font("Segoe UI", 12F, FontStyle.Bold)
        clrfeet.Location = New Point(314, 58)
        clrfeet.Name = "clrfeet"
        clrfeet.Size = New Size(79, 28)
        clrfeet.TabIndex = 8
        clrfeet.Text = "<  Clear"
        clrfeet.UseVisualStyleBackColor = False
        ' 
        ' clrlbs
        ' 
        clrlbs.BackColor = SystemColors.ControlLight
        clrlbs.FlatStyle = FlatStyle.Popup
        clrlbs.Font = New Font("Segoe UI", 12F, FontStyle.Bold)
        clrlbs.Location = New Point(314, 106)
        clrlbs.Name = "clrlbs"
        clrlbs.Size = New Size(79, 31)
        clrlbs.TabIndex = 9
        clrlbs.Text = "<  Clear"
        clrlbs.UseVisualStyleBackColor = False
        ' 
        ' clrbmieng
        ' 
        clrbmieng.BackColor = SystemColors.ControlLight
        clrbmieng.FlatStyle = FlatStyle.Popup
        clrbmieng.Font = New Font("Segoe UI", 12F, FontStyle.Bold)
        clrbmieng.Location = New Point(314, 159)
        clrbmieng.Name = "clrbmieng"
        clrbmieng.Size = New Size(79, 31)
        clrbmieng.TabIndex = 10
        clrbmieng.Text = "<  Clear"
        clrbmieng.UseVisualStyleBackColor = False
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Font = New Font("Segoe UI", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label3.Location = New Point(12, 63)
        Label3.Name = "Label3"
        Label3.Size = New Size(94, 21)
        Label3.TabIndex = 11
        Label3.Text = "HEIGHT: Ft."
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Font = New Font("Segoe UI", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label4.Location = New Point(175, 63)
        Label4.Name = "Label4"
        Label4.Size = New Size(59, 21)
        Label4.TabIndex = 12
        Label4.Text = "Inches"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Font = New Font("Segoe UI", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label5.Location = New Point(12, 109)
        Label5.Name = "Label5"
        Label5.Size = New Size(102, 21)
        Label5.TabIndex = 13
        Label5.Text = "WEIGHT lbs."
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Font = New Font("Segoe UI", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label6.Location = New Point(12, 163)
        Label6.Name = "Label6"
        Label6.Size = New Size(107, 21)
        Label6.TabIndex = 14
        Label6.Text = "BMI Number"
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Font = New Font("Segoe UI Semibold", 12F, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        Label7.Location = New Point(43, 215)
        Label7.Name = "Label7"
        Label7.Size = New Size(58, 21)
        Label7.TabIndex = 15
        Label7.Text = "Rating"
        ' 
        ' execeng
        ' 
        execeng.BackColor = Color.LightGreen
        execeng.FlatStyle = FlatStyle.Popup
        execeng.Font = New Font("Segoe UI", 12F, FontStyle.Bold)
        execeng.ForeColor = Color.Black
        execeng.Location = New Point(156, 266)
        execeng.Name = "execeng"
        execeng.Size = New Size(79, 31)
        execeng.TabIndex = 16
        execeng.Text = "Execute"
        execeng.UseVisualStyleBackColor = False
        ' 
        ' meters
        ' 
        meters.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        meters.Location = New Point(544, 57)
        meters.Name = "meters"
        meters.Size = New Size(162, 33)
        meters.TabIndex = 17
        meters.TextAlign = HorizontalAlignment.Center
        ' 
        ' kilograms
        ' 
        kilograms.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        kilograms.Location = New Point(544, 108)
        kilograms.Name = "kilograms"
        kilograms.Size = New Size(162, 33)
        kilograms.TabIndex = 18
        kilograms.TextAlign = HorizontalAlignment.Center
        ' 
        ' bmimet
        ' 
        bmimet.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        bmimet.Location = New Point(544, 164)
        bmimet.Name = "bmimet"
        bmimet.Size = New Size(162, 33)
        bmimet.TabIndex = 19
        bmimet.TextAlign = HorizontalAlignment.Center
        ' 
        ' clearbmimet
        ' 
        clearbmimet.BackColor = SystemColors.ControlLight
        clearbmimet.FlatStyle = FlatStyle.Popup
        clearbmimet.Font = New Font("Segoe UI", 12F, FontStyle.Bold)
        clearbmimet.Location = New Point(712, 162)
        clearbmimet.Name = "clearbmimet"
        clearbmimet.Size = New Size(79, 31)
        clearbmimet.TabIndex = 22
        clearbmimet.Text = "<  Clear"
        clearbmimet.UseVisualStyleBackColor = False
        ' 
        ' clearkgs
        ' 
        clearkgs.BackColor = SystemColors.ControlLight
        clearkgs.FlatStyle = FlatStyle.Popup
        clearkgs.Font = New Font("Segoe UI", 12F, FontStyle.Bold)
        clearkgs.Location = New Point(712, 109)
        clearkgs.Name = "clearkgs"
        clearkgs.Size = New Size(79, 31)
        clearkgs.TabIndex = 21
        clearkgs.Text = "<  Clear"
        clearkgs.UseVisualStyleBackColor = False
        ' 
        ' clrmeters
        ' 
        clrmeters.BackColor = SystemColors.ControlLight
        clrmeters.FlatStyle = FlatStyle.Popup
        clrmeters.Font = New Font("Segoe UI", 12F, FontStyle.Bold)
        clrmeters.Location = New Point(712, 60)
        clrmeters.Name = "clrmeters"
        clrmeters.Size = New Size(79, 28)
        clrmeters.TabIndex = 20
        clrmeters.Text = "<  Clear"
        clrmeters.UseVisualStyleBackColor = False
        ' 
        ' rtb1
        ' 
        rtb1.Font = New Font("Segoe UI Semibold", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        rtb1.Location = New Point(17, 347)
        rtb1.Name = "rtb1"
        rtb1.Size = New Size(758, 97)
        rtb1.TabIndex = 23
        rtb1.Text = ""
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Font = New Font("Segoe UI", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label8.Location = New Point(419, 170)
        Label8.Name = "Label8"
        Label8.Size = New Size(107, 21)
        Label8.TabIndex = 26
        Label8.Text = "BMI Number"
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Font = New Font("Segoe UI", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label9.Location = New Point(419, 116)
        Label9.Name = "Label9"
        Label9.Size = New Size(107, 21)
        Label9.TabIndex = 25
        Label9.Text = "WEIGHT Kgs."
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Font = New Font("Segoe UI", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label10.Location = New Point(419, 70)
        Label10.Name = "Label10"
        Label10.Size = New Size(118, 21)
        Label10.TabIndex = 24
        Label10.Text = "HEIGHT:  Mtrs."
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Font = New Font("Segoe UI Semibold", 12F, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        Label11.Location = New Point(452, 216)
        Label11.Name = "Label11"
        Label11.Size = New Size(58, 21)
        Label11.TabIndex = 28
        Label11.Text = "Rating"
        ' 
        ' ratmet
        ' 
        ratmet.BackColor = Color.White
        ratmet.Font = New Font("Segoe UI", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        ratmet.Location = New Point(516, 210)
        ratmet.Name = "ratmet"
        ratmet.ScrollBars = ScrollBars.Horizontal
        ratmet.Size = New Size(245, 33)
        ratmet.TabIndex = 27
        ratmet.TextAlign = HorizontalAlignment.Center
        ' 
        ' execmet
        ' 
        execmet.BackColor = Color.LightGreen
        execmet.FlatStyle = FlatStyle.Popup
        execmet.Font = New Font("Segoe UI", 12F, FontStyle.Bold)
        execmet.ForeColor = Color.Black
        execmet.Location = New Point(571, 266)
        execmet.Name = "execmet"
        execmet.Size = New Size(79, 31)
        execmet.TabIndex = 29
        execmet.Text = "Execute"
        execmet.UseVisualStyleBackColor = False
        ' 
        ' Panel2
        ' 
        Panel2.BackColor = SystemColors.ActiveCaption
        Panel2.Location = New Point(3, 308)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(781, 6)
        Panel2.TabIndex = 30
        ' 
        ' help
        ' 
        help.BackColor = SystemColors.GradientActiveCaption
        help.FlatStyle = FlatStyle.Popup
        help.Font = New Font("Segoe UI", 12F, FontStyle.Bold)
        help.ForeColor = Color.Black
        help.Location = New Point(17, 312)
        help.Name = "help"
        help.Size = New Size(79, 31)
        help.TabIndex = 31
        help.Text = "Help"
        help.UseVisualStyleBackColor = False
        ' 
        ' Ratings
        ' 
        Ratings.BackColor = SystemColors.GradientActiveCaption
        Ratings.FlatStyle = FlatStyle.Popup
        Ratings.Font = New Font("Segoe UI", 12F, FontStyle.Bold)
        Ratings.ForeColor = Color.Black
        Ratings.Location = New Point(628, 312)
        Ratings.Name = "Ratings"
        Ratings.Size = New Size(147, 31)
        Ratings.TabIndex = 32
        Ratings.Text = "BMI Rating Info"
        Ratings.UseVisualStyleBackColor = False
        ' 
        ' clearall
        ' 
        clearall.BackColor = Color.LemonChiffon
        clearall.FlatStyle = FlatStyle.Popup
        clearall.Font = New Font("Segoe UI", 12F, FontStyle.Bold)
        clearall.ForeColor = Color.Black
        clearall.Location = New Point(358, 312)
        clearall.Name = "clearall"
        clearall.Size = New Size(104, 31)
        clearall.TabIndex = 33
        clearall.Text = "Clear All"
        clearall.UseVisualStyleBackColor = False
        ' 
        ' BMIForm
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackgroundImageLayout = ImageLayout.Center
        ClientSize = New Size(800, 450)
        Controls.Add(clearall)
        Controls.Add(Ratings)
        Controls.Add(help)
        Controls.Add(Panel2)
        Controls.Add(execmet)
        Controls.Add(Label11)
        Controls.Add(ratmet)
        Controls.Add(Label8)
        Controls.Add(Label9)
        Controls.Add(Label10)
        Controls.Add(rtb1)
        Controls.Add(clearbmimet)
        Controls.Add(clearkgs)
        Controls.Add(clrmeters)
        Controls.Add(bmimet)
        Controls.Add(kilograms)
        Controls.Add(meters)
        Controls.Add(execeng)
        Controls.Add(Label7)
        Controls.Add(Label6)
        Controls.Add(Label5)
        Controls.Add(Label4)
        Controls.Add(Label3)
        Controls.Add(clrbmieng)
        Controls.Add(clrlbs)
        Controls.Add(clrfeet)
        Controls.Add(rateng)
        Controls.Add(BMIeng)
        Controls.Add(pounds)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(inches)
        Controls.Add(Panel1)
        Controls.Add(feet)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Name = "BMIForm"
        Text = "BMI Calculator"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents feet As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents inches As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents pounds As TextBox
    Friend WithEvents BMIeng As TextBox
    Friend WithEvents rateng As TextBox
    Friend WithEvents clrfeet As Button
    Friend WithEvents clrlbs As Button
    Friend WithEvents clrbmieng As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents execeng As Button
    Friend WithEvents meters As TextBox
    Friend WithEvents kilograms As TextBox
    Friend WithEvents bmimet As TextBox
    Friend WithEvents clearbmimet As Button
    Friend WithEvents clearkgs As Button
    Friend WithEvents clrmeters As Button
    Friend WithEvents rtb1 As RichTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents ratmet As TextBox
    Friend WithEvents execmet As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents help As Button
    Friend WithEvents Ratings As Button
    Friend WithEvents clearall As Button

End Class
