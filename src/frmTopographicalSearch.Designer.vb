<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTopographicalSearch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTopographicalSearch))
        Me.lblRef2 = New System.Windows.Forms.Label()
        Me.lblRef1 = New System.Windows.Forms.Label()
        Me.lblARE = New System.Windows.Forms.Label()
        Me.txtRef4 = New System.Windows.Forms.TextBox()
        Me.txtRef3 = New System.Windows.Forms.TextBox()
        Me.txtRef2 = New System.Windows.Forms.TextBox()
        Me.txtRef1 = New System.Windows.Forms.TextBox()
        Me.dgvAllVolumes = New System.Windows.Forms.DataGridView()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtARE = New System.Windows.Forms.TextBox()
        Me.lblRef3 = New System.Windows.Forms.Label()
        Me.lblRef4 = New System.Windows.Forms.Label()
        Me.lblPlace = New System.Windows.Forms.Label()
        Me.lblTaluk = New System.Windows.Forms.Label()
        Me.lblDistrict = New System.Windows.Forms.Label()
        Me.lblTypofIns = New System.Windows.Forms.Label()
        Me.txtPlace = New System.Windows.Forms.TextBox()
        Me.txtTaluk = New System.Windows.Forms.TextBox()
        Me.txtDistrict = New System.Windows.Forms.TextBox()
        Me.txtTypofIns = New System.Windows.Forms.TextBox()
        Me.lblRegnalYear = New System.Windows.Forms.Label()
        Me.lblKingsName = New System.Windows.Forms.Label()
        Me.lblDynasty = New System.Windows.Forms.Label()
        Me.lblLocation = New System.Windows.Forms.Label()
        Me.lblFindplace = New System.Windows.Forms.Label()
        Me.txtRegnalYear = New System.Windows.Forms.TextBox()
        Me.txtKingsName = New System.Windows.Forms.TextBox()
        Me.txtDynasty = New System.Windows.Forms.TextBox()
        Me.txtLocation = New System.Windows.Forms.TextBox()
        Me.txtFindPlace = New System.Windows.Forms.TextBox()
        Me.lblObjTypofdon = New System.Windows.Forms.Label()
        Me.lblScripts = New System.Windows.Forms.Label()
        Me.lblLangofIns = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.txtObjTypofdon = New System.Windows.Forms.TextBox()
        Me.txtScripts = New System.Windows.Forms.TextBox()
        Me.txtLangofIns = New System.Windows.Forms.TextBox()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lblCountTxt = New System.Windows.Forms.Label()
        Me.lblCountValue = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.dgvAllVolumes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblRef2
        '
        Me.lblRef2.AutoSize = True
        Me.lblRef2.Location = New System.Drawing.Point(415, 146)
        Me.lblRef2.Name = "lblRef2"
        Me.lblRef2.Size = New System.Drawing.Size(123, 20)
        Me.lblRef2.TabIndex = 133
        Me.lblRef2.Text = "Reference2 (EI)"
        '
        'lblRef1
        '
        Me.lblRef1.AutoSize = True
        Me.lblRef1.Location = New System.Drawing.Point(245, 146)
        Me.lblRef1.Name = "lblRef1"
        Me.lblRef1.Size = New System.Drawing.Size(124, 20)
        Me.lblRef1.TabIndex = 132
        Me.lblRef1.Text = "Reference1(SII)"
        '
        'lblARE
        '
        Me.lblARE.AutoSize = True
        Me.lblARE.Location = New System.Drawing.Point(90, 146)
        Me.lblARE.Name = "lblARE"
        Me.lblARE.Size = New System.Drawing.Size(43, 20)
        Me.lblARE.TabIndex = 131
        Me.lblARE.Text = "ARE"
        '
        'txtRef4
        '
        Me.txtRef4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRef4.Location = New System.Drawing.Point(780, 179)
        Me.txtRef4.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtRef4.Name = "txtRef4"
        Me.txtRef4.Size = New System.Drawing.Size(170, 29)
        Me.txtRef4.TabIndex = 126
        '
        'txtRef3
        '
        Me.txtRef3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRef3.Location = New System.Drawing.Point(587, 179)
        Me.txtRef3.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtRef3.Name = "txtRef3"
        Me.txtRef3.Size = New System.Drawing.Size(187, 29)
        Me.txtRef3.TabIndex = 125
        '
        'txtRef2
        '
        Me.txtRef2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRef2.Location = New System.Drawing.Point(413, 179)
        Me.txtRef2.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtRef2.Name = "txtRef2"
        Me.txtRef2.Size = New System.Drawing.Size(170, 29)
        Me.txtRef2.TabIndex = 124
        '
        'txtRef1
        '
        Me.txtRef1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRef1.Location = New System.Drawing.Point(238, 179)
        Me.txtRef1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtRef1.Name = "txtRef1"
        Me.txtRef1.Size = New System.Drawing.Size(170, 29)
        Me.txtRef1.TabIndex = 123
        '
        'dgvAllVolumes
        '
        Me.dgvAllVolumes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAllVolumes.Location = New System.Drawing.Point(23, 327)
        Me.dgvAllVolumes.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.dgvAllVolumes.Name = "dgvAllVolumes"
        Me.dgvAllVolumes.Size = New System.Drawing.Size(1877, 659)
        Me.dgvAllVolumes.TabIndex = 122
        '
        'btnSearch
        '
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(1687, 170)
        Me.btnSearch.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(166, 38)
        Me.btnSearch.TabIndex = 121
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtARE
        '
        Me.txtARE.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtARE.Location = New System.Drawing.Point(64, 179)
        Me.txtARE.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtARE.Name = "txtARE"
        Me.txtARE.Size = New System.Drawing.Size(170, 29)
        Me.txtARE.TabIndex = 120
        '
        'lblRef3
        '
        Me.lblRef3.AutoSize = True
        Me.lblRef3.Location = New System.Drawing.Point(584, 146)
        Me.lblRef3.Name = "lblRef3"
        Me.lblRef3.Size = New System.Drawing.Size(197, 20)
        Me.lblRef3.TabIndex = 134
        Me.lblRef3.Text = "Reference3(KK or DK, etc)"
        '
        'lblRef4
        '
        Me.lblRef4.AutoSize = True
        Me.lblRef4.Location = New System.Drawing.Point(787, 146)
        Me.lblRef4.Name = "lblRef4"
        Me.lblRef4.Size = New System.Drawing.Size(134, 20)
        Me.lblRef4.TabIndex = 135
        Me.lblRef4.Text = "Reference4(TAS)"
        '
        'lblPlace
        '
        Me.lblPlace.AutoSize = True
        Me.lblPlace.Location = New System.Drawing.Point(1494, 146)
        Me.lblPlace.Name = "lblPlace"
        Me.lblPlace.Size = New System.Drawing.Size(72, 20)
        Me.lblPlace.TabIndex = 153
        Me.lblPlace.Text = "Place(ūr)"
        '
        'lblTaluk
        '
        Me.lblTaluk.AutoSize = True
        Me.lblTaluk.Location = New System.Drawing.Point(1319, 146)
        Me.lblTaluk.Name = "lblTaluk"
        Me.lblTaluk.Size = New System.Drawing.Size(47, 20)
        Me.lblTaluk.TabIndex = 152
        Me.lblTaluk.Text = "Taluk"
        '
        'lblDistrict
        '
        Me.lblDistrict.AutoSize = True
        Me.lblDistrict.Location = New System.Drawing.Point(1145, 146)
        Me.lblDistrict.Name = "lblDistrict"
        Me.lblDistrict.Size = New System.Drawing.Size(58, 20)
        Me.lblDistrict.TabIndex = 151
        Me.lblDistrict.Text = "District"
        '
        'lblTypofIns
        '
        Me.lblTypofIns.AutoSize = True
        Me.lblTypofIns.Location = New System.Drawing.Point(963, 146)
        Me.lblTypofIns.Name = "lblTypofIns"
        Me.lblTypofIns.Size = New System.Drawing.Size(138, 20)
        Me.lblTypofIns.TabIndex = 150
        Me.lblTypofIns.Text = "Type of Inscription"
        '
        'txtPlace
        '
        Me.txtPlace.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlace.Location = New System.Drawing.Point(1487, 179)
        Me.txtPlace.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtPlace.Name = "txtPlace"
        Me.txtPlace.Size = New System.Drawing.Size(170, 29)
        Me.txtPlace.TabIndex = 149
        '
        'txtTaluk
        '
        Me.txtTaluk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaluk.Location = New System.Drawing.Point(1310, 179)
        Me.txtTaluk.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtTaluk.Name = "txtTaluk"
        Me.txtTaluk.Size = New System.Drawing.Size(170, 29)
        Me.txtTaluk.TabIndex = 148
        '
        'txtDistrict
        '
        Me.txtDistrict.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDistrict.Location = New System.Drawing.Point(1133, 179)
        Me.txtDistrict.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtDistrict.Name = "txtDistrict"
        Me.txtDistrict.Size = New System.Drawing.Size(170, 29)
        Me.txtDistrict.TabIndex = 147
        '
        'txtTypofIns
        '
        Me.txtTypofIns.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTypofIns.Location = New System.Drawing.Point(957, 179)
        Me.txtTypofIns.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtTypofIns.Name = "txtTypofIns"
        Me.txtTypofIns.Size = New System.Drawing.Size(170, 29)
        Me.txtTypofIns.TabIndex = 146
        '
        'lblRegnalYear
        '
        Me.lblRegnalYear.AutoSize = True
        Me.lblRegnalYear.Location = New System.Drawing.Point(768, 229)
        Me.lblRegnalYear.Name = "lblRegnalYear"
        Me.lblRegnalYear.Size = New System.Drawing.Size(98, 20)
        Me.lblRegnalYear.TabIndex = 163
        Me.lblRegnalYear.Text = "Regnal Year"
        '
        'lblKingsName
        '
        Me.lblKingsName.AutoSize = True
        Me.lblKingsName.Location = New System.Drawing.Point(596, 229)
        Me.lblKingsName.Name = "lblKingsName"
        Me.lblKingsName.Size = New System.Drawing.Size(97, 20)
        Me.lblKingsName.TabIndex = 162
        Me.lblKingsName.Text = "King's Name"
        '
        'lblDynasty
        '
        Me.lblDynasty.AutoSize = True
        Me.lblDynasty.Location = New System.Drawing.Point(415, 229)
        Me.lblDynasty.Name = "lblDynasty"
        Me.lblDynasty.Size = New System.Drawing.Size(66, 20)
        Me.lblDynasty.TabIndex = 161
        Me.lblDynasty.Text = "Dynasty"
        '
        'lblLocation
        '
        Me.lblLocation.AutoSize = True
        Me.lblLocation.Location = New System.Drawing.Point(245, 229)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(70, 20)
        Me.lblLocation.TabIndex = 160
        Me.lblLocation.Text = "Location"
        '
        'lblFindplace
        '
        Me.lblFindplace.AutoSize = True
        Me.lblFindplace.Location = New System.Drawing.Point(76, 229)
        Me.lblFindplace.Name = "lblFindplace"
        Me.lblFindplace.Size = New System.Drawing.Size(82, 20)
        Me.lblFindplace.TabIndex = 159
        Me.lblFindplace.Text = "Find place"
        '
        'txtRegnalYear
        '
        Me.txtRegnalYear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegnalYear.Location = New System.Drawing.Point(761, 262)
        Me.txtRegnalYear.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtRegnalYear.Name = "txtRegnalYear"
        Me.txtRegnalYear.Size = New System.Drawing.Size(170, 29)
        Me.txtRegnalYear.TabIndex = 158
        '
        'txtKingsName
        '
        Me.txtKingsName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKingsName.Location = New System.Drawing.Point(587, 262)
        Me.txtKingsName.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtKingsName.Name = "txtKingsName"
        Me.txtKingsName.Size = New System.Drawing.Size(170, 29)
        Me.txtKingsName.TabIndex = 157
        '
        'txtDynasty
        '
        Me.txtDynasty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDynasty.Location = New System.Drawing.Point(413, 262)
        Me.txtDynasty.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtDynasty.Name = "txtDynasty"
        Me.txtDynasty.Size = New System.Drawing.Size(170, 29)
        Me.txtDynasty.TabIndex = 156
        '
        'txtLocation
        '
        Me.txtLocation.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocation.Location = New System.Drawing.Point(238, 262)
        Me.txtLocation.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(170, 29)
        Me.txtLocation.TabIndex = 155
        '
        'txtFindPlace
        '
        Me.txtFindPlace.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFindPlace.Location = New System.Drawing.Point(64, 262)
        Me.txtFindPlace.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtFindPlace.Name = "txtFindPlace"
        Me.txtFindPlace.Size = New System.Drawing.Size(170, 29)
        Me.txtFindPlace.TabIndex = 154
        '
        'lblObjTypofdon
        '
        Me.lblObjTypofdon.AutoSize = True
        Me.lblObjTypofdon.Location = New System.Drawing.Point(1476, 229)
        Me.lblObjTypofdon.Name = "lblObjTypofdon"
        Me.lblObjTypofdon.Size = New System.Drawing.Size(185, 20)
        Me.lblObjTypofdon.TabIndex = 171
        Me.lblObjTypofdon.Text = "Object / Type of donation"
        '
        'lblScripts
        '
        Me.lblScripts.AutoSize = True
        Me.lblScripts.Location = New System.Drawing.Point(1315, 229)
        Me.lblScripts.Name = "lblScripts"
        Me.lblScripts.Size = New System.Drawing.Size(68, 20)
        Me.lblScripts.TabIndex = 170
        Me.lblScripts.Text = "Script(s)"
        '
        'lblLangofIns
        '
        Me.lblLangofIns.AutoSize = True
        Me.lblLangofIns.Location = New System.Drawing.Point(1110, 229)
        Me.lblLangofIns.Name = "lblLangofIns"
        Me.lblLangofIns.Size = New System.Drawing.Size(194, 20)
        Me.lblLangofIns.TabIndex = 169
        Me.lblLangofIns.Text = "Language(s) of Inscription"
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(942, 229)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(44, 20)
        Me.lblDate.TabIndex = 168
        Me.lblDate.Text = "Date"
        '
        'txtObjTypofdon
        '
        Me.txtObjTypofdon.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObjTypofdon.Location = New System.Drawing.Point(1482, 262)
        Me.txtObjTypofdon.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtObjTypofdon.Name = "txtObjTypofdon"
        Me.txtObjTypofdon.Size = New System.Drawing.Size(178, 29)
        Me.txtObjTypofdon.TabIndex = 167
        '
        'txtScripts
        '
        Me.txtScripts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScripts.Location = New System.Drawing.Point(1306, 262)
        Me.txtScripts.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtScripts.Name = "txtScripts"
        Me.txtScripts.Size = New System.Drawing.Size(170, 29)
        Me.txtScripts.TabIndex = 166
        '
        'txtLangofIns
        '
        Me.txtLangofIns.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLangofIns.Location = New System.Drawing.Point(1111, 262)
        Me.txtLangofIns.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtLangofIns.Name = "txtLangofIns"
        Me.txtLangofIns.Size = New System.Drawing.Size(190, 29)
        Me.txtLangofIns.TabIndex = 165
        '
        'txtDate
        '
        Me.txtDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.Location = New System.Drawing.Point(936, 262)
        Me.txtDate.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(170, 29)
        Me.txtDate.TabIndex = 164
        '
        'btnClear
        '
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(1687, 253)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(166, 38)
        Me.btnClear.TabIndex = 172
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lblCountTxt
        '
        Me.lblCountTxt.AutoSize = True
        Me.lblCountTxt.Location = New System.Drawing.Point(27, 1008)
        Me.lblCountTxt.Name = "lblCountTxt"
        Me.lblCountTxt.Size = New System.Drawing.Size(103, 20)
        Me.lblCountTxt.TabIndex = 173
        Me.lblCountTxt.Text = "Total Count : "
        '
        'lblCountValue
        '
        Me.lblCountValue.AutoSize = True
        Me.lblCountValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountValue.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblCountValue.Location = New System.Drawing.Point(136, 1008)
        Me.lblCountValue.Name = "lblCountValue"
        Me.lblCountValue.Size = New System.Drawing.Size(19, 20)
        Me.lblCountValue.TabIndex = 174
        Me.lblCountValue.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(387, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(152, 105)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 175
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(1325, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(152, 105)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 176
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1.Location = New System.Drawing.Point(567, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(693, 48)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "TAMIL EPIGRAPHY DATABASE"
        '
        'frmTopographicalSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1924, 1049)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblCountValue)
        Me.Controls.Add(Me.lblCountTxt)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.lblObjTypofdon)
        Me.Controls.Add(Me.lblScripts)
        Me.Controls.Add(Me.lblLangofIns)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.txtObjTypofdon)
        Me.Controls.Add(Me.txtScripts)
        Me.Controls.Add(Me.txtLangofIns)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.lblRegnalYear)
        Me.Controls.Add(Me.lblKingsName)
        Me.Controls.Add(Me.lblDynasty)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.lblFindplace)
        Me.Controls.Add(Me.txtRegnalYear)
        Me.Controls.Add(Me.txtKingsName)
        Me.Controls.Add(Me.txtDynasty)
        Me.Controls.Add(Me.txtLocation)
        Me.Controls.Add(Me.txtFindPlace)
        Me.Controls.Add(Me.lblPlace)
        Me.Controls.Add(Me.lblTaluk)
        Me.Controls.Add(Me.lblDistrict)
        Me.Controls.Add(Me.lblTypofIns)
        Me.Controls.Add(Me.txtPlace)
        Me.Controls.Add(Me.txtTaluk)
        Me.Controls.Add(Me.txtDistrict)
        Me.Controls.Add(Me.txtTypofIns)
        Me.Controls.Add(Me.lblRef4)
        Me.Controls.Add(Me.lblRef3)
        Me.Controls.Add(Me.lblRef2)
        Me.Controls.Add(Me.lblRef1)
        Me.Controls.Add(Me.lblARE)
        Me.Controls.Add(Me.txtRef4)
        Me.Controls.Add(Me.txtRef3)
        Me.Controls.Add(Me.txtRef2)
        Me.Controls.Add(Me.txtRef1)
        Me.Controls.Add(Me.dgvAllVolumes)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtARE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmTopographicalSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TopographicalSearch"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvAllVolumes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblRef2 As System.Windows.Forms.Label
    Friend WithEvents lblRef1 As System.Windows.Forms.Label
    Friend WithEvents lblARE As System.Windows.Forms.Label
    Friend WithEvents txtRef4 As System.Windows.Forms.TextBox
    Friend WithEvents txtRef3 As System.Windows.Forms.TextBox
    Friend WithEvents txtRef2 As System.Windows.Forms.TextBox
    Friend WithEvents txtRef1 As System.Windows.Forms.TextBox
    Friend WithEvents dgvAllVolumes As System.Windows.Forms.DataGridView
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtARE As System.Windows.Forms.TextBox
    Friend WithEvents lblRef3 As System.Windows.Forms.Label
    Friend WithEvents lblRef4 As System.Windows.Forms.Label
    Friend WithEvents lblPlace As System.Windows.Forms.Label
    Friend WithEvents lblTaluk As System.Windows.Forms.Label
    Friend WithEvents lblDistrict As System.Windows.Forms.Label
    Friend WithEvents lblTypofIns As System.Windows.Forms.Label
    Friend WithEvents txtPlace As System.Windows.Forms.TextBox
    Friend WithEvents txtTaluk As System.Windows.Forms.TextBox
    Friend WithEvents txtDistrict As System.Windows.Forms.TextBox
    Friend WithEvents txtTypofIns As System.Windows.Forms.TextBox
    Friend WithEvents lblRegnalYear As System.Windows.Forms.Label
    Friend WithEvents lblKingsName As System.Windows.Forms.Label
    Friend WithEvents lblDynasty As System.Windows.Forms.Label
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblFindplace As System.Windows.Forms.Label
    Friend WithEvents txtRegnalYear As System.Windows.Forms.TextBox
    Friend WithEvents txtKingsName As System.Windows.Forms.TextBox
    Friend WithEvents txtDynasty As System.Windows.Forms.TextBox
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents txtFindPlace As System.Windows.Forms.TextBox
    Friend WithEvents lblObjTypofdon As System.Windows.Forms.Label
    Friend WithEvents lblScripts As System.Windows.Forms.Label
    Friend WithEvents lblLangofIns As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents txtObjTypofdon As System.Windows.Forms.TextBox
    Friend WithEvents txtScripts As System.Windows.Forms.TextBox
    Friend WithEvents txtLangofIns As System.Windows.Forms.TextBox
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents lblCountTxt As System.Windows.Forms.Label
    Friend WithEvents lblCountValue As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
