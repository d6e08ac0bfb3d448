Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents WhmInput As System.Windows.Forms.TextBox
    Friend WithEvents RdmInput As System.Windows.Forms.TextBox
    Friend WithEvents PldInput As System.Windows.Forms.TextBox
    Friend WithEvents BstInput As System.Windows.Forms.TextBox
    Friend WithEvents RngInput As System.Windows.Forms.TextBox
    Friend WithEvents NinInput As System.Windows.Forms.TextBox
    Friend WithEvents SmnInput As System.Windows.Forms.TextBox
    Friend WithEvents MnkInput As System.Windows.Forms.TextBox
    Friend WithEvents BlmInput As System.Windows.Forms.TextBox
    Friend WithEvents ThfInput As System.Windows.Forms.TextBox
    Friend WithEvents DrkInput As System.Windows.Forms.TextBox
    Friend WithEvents BrdInput As System.Windows.Forms.TextBox
    Friend WithEvents SamInput As System.Windows.Forms.TextBox
    Friend WithEvents DrgInput As System.Windows.Forms.TextBox
    Friend WithEvents BluInput As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CorInput As System.Windows.Forms.TextBox
    Friend WithEvents PupInput As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ExpCalc As System.Windows.Forms.Button
    Friend WithEvents TotalEXP As System.Windows.Forms.Label
    Friend WithEvents WarInput As System.Windows.Forms.TextBox
    Friend WithEvents MerInput As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents SchInput As System.Windows.Forms.TextBox
    Friend WithEvents DncInput As System.Windows.Forms.TextBox
    Friend WithEvents btnInfo As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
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
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.WhmInput = New System.Windows.Forms.TextBox
        Me.RdmInput = New System.Windows.Forms.TextBox
        Me.PldInput = New System.Windows.Forms.TextBox
        Me.BstInput = New System.Windows.Forms.TextBox
        Me.RngInput = New System.Windows.Forms.TextBox
        Me.NinInput = New System.Windows.Forms.TextBox
        Me.SmnInput = New System.Windows.Forms.TextBox
        Me.MnkInput = New System.Windows.Forms.TextBox
        Me.BlmInput = New System.Windows.Forms.TextBox
        Me.ThfInput = New System.Windows.Forms.TextBox
        Me.DrkInput = New System.Windows.Forms.TextBox
        Me.BrdInput = New System.Windows.Forms.TextBox
        Me.SamInput = New System.Windows.Forms.TextBox
        Me.DrgInput = New System.Windows.Forms.TextBox
        Me.BluInput = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.CorInput = New System.Windows.Forms.TextBox
        Me.PupInput = New System.Windows.Forms.TextBox
        Me.ExpCalc = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.MerInput = New System.Windows.Forms.TextBox
        Me.WarInput = New System.Windows.Forms.TextBox
        Me.TotalEXP = New System.Windows.Forms.Label
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.SchInput = New System.Windows.Forms.TextBox
        Me.DncInput = New System.Windows.Forms.TextBox
        Me.btnInfo = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Warrior"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "White Mage"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Red Mage"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Paladin"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Beastmaster"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 248)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Ranger"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 288)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Ninja"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 328)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Summoner"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(272, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Monk"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(272, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Black Mage"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(272, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Thief"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(272, 168)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Dark Knight"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(272, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Bard"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(272, 248)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Samuri"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(272, 288)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Dragoon"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(272, 328)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Blue Mage"
        '
        'WhmInput
        '
        Me.WhmInput.Location = New System.Drawing.Point(136, 88)
        Me.WhmInput.Name = "WhmInput"
        Me.WhmInput.TabIndex = 2
        Me.WhmInput.Text = "0"
        Me.WhmInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RdmInput
        '
        Me.RdmInput.Location = New System.Drawing.Point(136, 128)
        Me.RdmInput.Name = "RdmInput"
        Me.RdmInput.TabIndex = 3
        Me.RdmInput.Text = "0"
        Me.RdmInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PldInput
        '
        Me.PldInput.Location = New System.Drawing.Point(136, 168)
        Me.PldInput.Name = "PldInput"
        Me.PldInput.TabIndex = 4
        Me.PldInput.Text = "0"
        Me.PldInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BstInput
        '
        Me.BstInput.Location = New System.Drawing.Point(136, 208)
        Me.BstInput.Name = "BstInput"
        Me.BstInput.TabIndex = 5
        Me.BstInput.Text = "0"
        Me.BstInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RngInput
        '
        Me.RngInput.Location = New System.Drawing.Point(136, 248)
        Me.RngInput.Name = "RngInput"
        Me.RngInput.TabIndex = 6
        Me.RngInput.Text = "0"
        Me.RngInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NinInput
        '
        Me.NinInput.Location = New System.Drawing.Point(136, 288)
        Me.NinInput.Name = "NinInput"
        Me.NinInput.TabIndex = 7
        Me.NinInput.Text = "0"
        Me.NinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SmnInput
        '
        Me.SmnInput.Location = New System.Drawing.Point(136, 328)
        Me.SmnInput.Name = "SmnInput"
        Me.SmnInput.TabIndex = 8
        Me.SmnInput.Text = "0"
        Me.SmnInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MnkInput
        '
        Me.MnkInput.Location = New System.Drawing.Point(392, 48)
        Me.MnkInput.Name = "MnkInput"
        Me.MnkInput.TabIndex = 11
        Me.MnkInput.Text = "0"
        Me.MnkInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BlmInput
        '
        Me.BlmInput.Location = New System.Drawing.Point(392, 88)
        Me.BlmInput.Name = "BlmInput"
        Me.BlmInput.TabIndex = 12
        Me.BlmInput.Text = "0"
        Me.BlmInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ThfInput
        '
        Me.ThfInput.Location = New System.Drawing.Point(392, 128)
        Me.ThfInput.Name = "ThfInput"
        Me.ThfInput.TabIndex = 13
        Me.ThfInput.Text = "0"
        Me.ThfInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DrkInput
        '
        Me.DrkInput.Location = New System.Drawing.Point(392, 168)
        Me.DrkInput.Name = "DrkInput"
        Me.DrkInput.TabIndex = 14
        Me.DrkInput.Text = "0"
        Me.DrkInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BrdInput
        '
        Me.BrdInput.Location = New System.Drawing.Point(392, 208)
        Me.BrdInput.Name = "BrdInput"
        Me.BrdInput.TabIndex = 15
        Me.BrdInput.Text = "0"
        Me.BrdInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SamInput
        '
        Me.SamInput.Location = New System.Drawing.Point(392, 248)
        Me.SamInput.Name = "SamInput"
        Me.SamInput.TabIndex = 16
        Me.SamInput.Text = "0"
        Me.SamInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DrgInput
        '
        Me.DrgInput.Location = New System.Drawing.Point(392, 288)
        Me.DrgInput.Name = "DrgInput"
        Me.DrgInput.TabIndex = 17
        Me.DrgInput.Text = "0"
        Me.DrgInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BluInput
        '
        Me.BluInput.Location = New System.Drawing.Point(392, 328)
        Me.BluInput.Name = "BluInput"
        Me.BluInput.TabIndex = 18
        Me.BluInput.Text = "0"
        Me.BluInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 368)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Corsair"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(272, 368)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Puppetmaster"
        '
        'CorInput
        '
        Me.CorInput.Location = New System.Drawing.Point(136, 368)
        Me.CorInput.Name = "CorInput"
        Me.CorInput.TabIndex = 9
        Me.CorInput.Text = "0"
        Me.CorInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PupInput
        '
        Me.PupInput.Location = New System.Drawing.Point(392, 368)
        Me.PupInput.Name = "PupInput"
        Me.PupInput.TabIndex = 19
        Me.PupInput.Text = "0"
        Me.PupInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExpCalc
        '
        Me.ExpCalc.Location = New System.Drawing.Point(48, 496)
        Me.ExpCalc.Name = "ExpCalc"
        Me.ExpCalc.Size = New System.Drawing.Size(168, 56)
        Me.ExpCalc.TabIndex = 22
        Me.ExpCalc.Text = "&Click to calculate total experienced  gained."
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(272, 448)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "Merits"
        '
        'MerInput
        '
        Me.MerInput.Location = New System.Drawing.Point(392, 448)
        Me.MerInput.Name = "MerInput"
        Me.MerInput.TabIndex = 21
        Me.MerInput.Text = "0"
        Me.MerInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WarInput
        '
        Me.WarInput.Location = New System.Drawing.Point(136, 48)
        Me.WarInput.Name = "WarInput"
        Me.WarInput.TabIndex = 1
        Me.WarInput.Text = "0"
        Me.WarInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalEXP
        '
        Me.TotalEXP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalEXP.Location = New System.Drawing.Point(288, 512)
        Me.TotalEXP.Name = "TotalEXP"
        Me.TotalEXP.Size = New System.Drawing.Size(200, 32)
        Me.TotalEXP.TabIndex = 39
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(24, 568)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.TabIndex = 40
        Me.btnClear.Text = "&Clear"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(136, 568)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.TabIndex = 41
        Me.btnExit.Text = "&Exit"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(16, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(480, 24)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "Enter your job level between 1 and 75,  or leave 0 if not leveled."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(16, 408)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "Scholar"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(272, 408)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Dancer"
        '
        'SchInput
        '
        Me.SchInput.Location = New System.Drawing.Point(136, 408)
        Me.SchInput.Name = "SchInput"
        Me.SchInput.TabIndex = 10
        Me.SchInput.Text = "0"
        Me.SchInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DncInput
        '
        Me.DncInput.Location = New System.Drawing.Point(392, 408)
        Me.DncInput.Name = "DncInput"
        Me.DncInput.TabIndex = 20
        Me.DncInput.Text = "0"
        Me.DncInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnInfo
        '
        Me.btnInfo.Location = New System.Drawing.Point(376, 600)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(144, 40)
        Me.btnInfo.TabIndex = 45
        Me.btnInfo.Text = "Information"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(544, 660)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.DncInput)
        Me.Controls.Add(Me.SchInput)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.TotalEXP)
        Me.Controls.Add(Me.WarInput)
        Me.Controls.Add(Me.MerInput)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ExpCalc)
        Me.Controls.Add(Me.PupInput)
        Me.Controls.Add(Me.CorInput)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.BluInput)
        Me.Controls.Add(Me.DrgInput)
        Me.Controls.Add(Me.SamInput)
        Me.Controls.Add(Me.BrdInput)
        Me.Controls.Add(Me.DrkInput)
        Me.Controls.Add(Me.ThfInput)
        Me.Controls.Add(Me.BlmInput)
        Me.Controls.Add(Me.MnkInput)
        Me.Controls.Add(Me.SmnInput)
        Me.Controls.Add(Me.NinInput)
        Me.Controls.Add(Me.RngInput)
        Me.Controls.Add(Me.BstInput)
        Me.Controls.Add(Me.PldInput)
        Me.Controls.Add(Me.RdmInput)
        Me.Controls.Add(Me.WhmInput)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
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
        Me.Name = "Form1"
        Me.Text = "FFXI Experience Points Calculator"
        Me.ResumeLayout(False)

    End Sub

End Class
