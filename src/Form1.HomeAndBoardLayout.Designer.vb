Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    'Do not modify the contents of this sub with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonButton24.Location = New System.Drawing.Point(451, 111)
        Me.KryptonButton24.Name = "KryptonButton24"
        Me.KryptonButton24.Size = New System.Drawing.Size(147, 25)
        Me.KryptonButton24.TabIndex = 2
        Me.KryptonButton24.Values.Text = "Spustit rozšíření"
        Me.KryptonGroup19.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLight
        Me.KryptonGroup19.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanelLight
        Me.KryptonGroup19.Location = New System.Drawing.Point(553, 60)
        Me.KryptonGroup19.Name = "KryptonGroup19"
        Me.KryptonGroup19.Panel.Controls.Add(Me.KryptonLabel102)
        Me.KryptonGroup19.Size = New System.Drawing.Size(45, 45)
        Me.KryptonGroup19.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup19.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup19.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Control
        Me.KryptonGroup19.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup19.StateCommon.Border.Rounding = 4
        Me.KryptonGroup19.TabIndex = 26
        Me.KryptonLabel102.AutoSize = False
        Me.KryptonLabel102.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel102.Location = New System.Drawing.Point(2, 6)
        Me.KryptonLabel102.Name = "KryptonLabel102"
        Me.KryptonLabel102.Size = New System.Drawing.Size(37, 29)
        Me.KryptonLabel102.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.KryptonLabel102.TabIndex = 1
        Me.KryptonLabel102.Values.Text = "0"
        Me.KryptonGroup7.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLight
        Me.KryptonGroup7.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanelLight
        Me.KryptonGroup7.Location = New System.Drawing.Point(502, 60)
        Me.KryptonGroup7.Name = "KryptonGroup7"
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel101)
        Me.KryptonGroup7.Size = New System.Drawing.Size(45, 45)
        Me.KryptonGroup7.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup7.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Control
        Me.KryptonGroup7.StateCommon.Border.Color1 = System.Drawing.Color.Red
        Me.KryptonGroup7.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup7.StateCommon.Border.Rounding = 4
        Me.KryptonGroup7.TabIndex = 25
        Me.KryptonLabel101.AutoSize = False
        Me.KryptonLabel101.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel101.Location = New System.Drawing.Point(2, 6)
        Me.KryptonLabel101.Name = "KryptonLabel101"
        Me.KryptonLabel101.Size = New System.Drawing.Size(37, 29)
        Me.KryptonLabel101.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.KryptonLabel101.TabIndex = 1
        Me.KryptonLabel101.Values.Text = "0"
        Me.KryptonGroup6.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLight
        Me.KryptonGroup6.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanelLight
        Me.KryptonGroup6.Location = New System.Drawing.Point(451, 60)
        Me.KryptonGroup6.Name = "KryptonGroup6"
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel100)
        Me.KryptonGroup6.Size = New System.Drawing.Size(45, 45)
        Me.KryptonGroup6.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup6.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Control
        Me.KryptonGroup6.StateCommon.Border.Color2 = System.Drawing.Color.Red
        Me.KryptonGroup6.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup6.StateCommon.Border.Rounding = 4
        Me.KryptonGroup6.TabIndex = 24
        Me.KryptonLabel100.AutoSize = False
        Me.KryptonLabel100.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel100.Location = New System.Drawing.Point(2, 6)
        Me.KryptonLabel100.Name = "KryptonLabel100"
        Me.KryptonLabel100.Size = New System.Drawing.Size(37, 29)
        Me.KryptonLabel100.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.KryptonLabel100.TabIndex = 0
        Me.KryptonLabel100.Values.Text = "0"
        Me.lblStatSumReminds.Location = New System.Drawing.Point(190, 90)
        Me.lblStatSumReminds.Name = "lblStatSumReminds"
        Me.lblStatSumReminds.Size = New System.Drawing.Size(26, 20)
        Me.lblStatSumReminds.TabIndex = 14
        Me.lblStatSumReminds.Values.Text = "-?-"
        Me.KryptonLabel10.Location = New System.Drawing.Point(10, 90)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel10.TabIndex = 13
        Me.KryptonLabel10.Values.Text = "Počet upomínek:"
        Me.lblStatLastStart.Location = New System.Drawing.Point(190, 64)
        Me.lblStatLastStart.Name = "lblStatLastStart"
        Me.lblStatLastStart.Size = New System.Drawing.Size(26, 20)
        Me.lblStatLastStart.TabIndex = 12
        Me.lblStatLastStart.Values.Text = "-?-"
        Me.lblStatSumStart.Location = New System.Drawing.Point(190, 38)
        Me.lblStatSumStart.Name = "lblStatSumStart"
        Me.lblStatSumStart.Size = New System.Drawing.Size(26, 20)
        Me.lblStatSumStart.TabIndex = 11
        Me.lblStatSumStart.Values.Text = "-?-"
        Me.KryptonLabel32.Location = New System.Drawing.Point(10, 64)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(166, 20)
        Me.KryptonLabel32.TabIndex = 10
        Me.KryptonLabel32.Values.Text = "Poslední spuštění programu:"
        Me.KryptonLabel33.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(150, 20)
        Me.KryptonLabel33.TabIndex = 9
        Me.KryptonLabel33.Values.Text = "Počet spuštění programu:"
        Me.KryptonLabel34.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel34.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(276, 29)
        Me.KryptonLabel34.TabIndex = 8
        Me.KryptonLabel34.Values.Text = "Statistika používání programu"
        Me.KryptonLabel103.Location = New System.Drawing.Point(450, 34)
        Me.KryptonLabel103.Name = "KryptonLabel103"
        Me.KryptonLabel103.Size = New System.Drawing.Size(93, 20)
        Me.KryptonLabel103.TabIndex = 27
        Me.KryptonLabel103.Values.Text = "Rychlý přehled:"
        Me.panAktiv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panAktiv.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLight
        Me.panAktiv.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanelLight
        Me.panAktiv.Location = New System.Drawing.Point(8, 335)
        Me.panAktiv.Name = "panAktiv"
        Me.panAktiv.Panel.Controls.Add(Me.ProgressBar1)
        Me.panAktiv.Panel.Controls.Add(Me.PictureBox2)
        Me.panAktiv.Panel.Controls.Add(Me.btnAktivovat)
        Me.panAktiv.Panel.Controls.Add(Me.lblStavAktivace)
        Me.panAktiv.Panel.Controls.Add(Me.KryptonLabel2)
        Me.panAktiv.Size = New System.Drawing.Size(792, 118)
        Me.panAktiv.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panAktiv.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panAktiv.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Control
        Me.panAktiv.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.panAktiv.StateCommon.Border.Rounding = 4
        Me.panAktiv.TabIndex = 10
        Me.ProgressBar1.EditValue = "0"
        Me.ProgressBar1.Location = New System.Drawing.Point(110, 80)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Properties.LookAndFeel.SkinName = "The Asphalt World"
        Me.ProgressBar1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar1.Size = New System.Drawing.Size(521, 18)
        Me.ProgressBar1.TabIndex = 15
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(20, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 65)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        Me.btnAktivovat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAktivovat.Location = New System.Drawing.Point(645, 86)
        Me.btnAktivovat.Name = "btnAktivovat"
        Me.btnAktivovat.Size = New System.Drawing.Size(140, 25)
        Me.btnAktivovat.TabIndex = 12
        Me.btnAktivovat.Values.Text = "Aktivovat online"
        Me.lblStavAktivace.Location = New System.Drawing.Point(110, 38)
        Me.lblStavAktivace.Name = "lblStavAktivace"
        Me.lblStavAktivace.Size = New System.Drawing.Size(543, 36)
        Me.lblStavAktivace.TabIndex = 9
        Me.lblStavAktivace.Values.Text = "Program ještě nebyl aktivován. Časová prodleva aktivována, některé funkce mohou b" & _
    "ýt uzamčeny." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aktivace je zdarma a proběhne online."
        Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(257, 29)
        Me.KryptonLabel2.TabIndex = 6
        Me.KryptonLabel2.Values.Text = "Kontrola aktivace programu"
        Me.panAktual.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panAktual.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLight
        Me.panAktual.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanelLight
        Me.panAktual.Location = New System.Drawing.Point(8, 211)
        Me.panAktual.Name = "panAktual"
        Me.panAktual.Panel.Controls.Add(Me.PictureBox1)
        Me.panAktual.Panel.Controls.Add(Me.btnStáhnouNovouVerzi)
        Me.panAktual.Panel.Controls.Add(Me.lblWebVerze)
        Me.panAktual.Panel.Controls.Add(Me.lblPcVerze)
        Me.panAktual.Panel.Controls.Add(Me.KryptonLabel17)
        Me.panAktual.Panel.Controls.Add(Me.KryptonLabel16)
        Me.panAktual.Panel.Controls.Add(Me.KryptonLabel3)
        Me.panAktual.Size = New System.Drawing.Size(792, 118)
        Me.panAktual.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panAktual.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panAktual.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Control
        Me.panAktual.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.panAktual.StateCommon.Border.Rounding = 4
        Me.panAktual.TabIndex = 9
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(20, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 65)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        Me.btnStáhnouNovouVerzi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStáhnouNovouVerzi.Location = New System.Drawing.Point(645, 86)
        Me.btnStáhnouNovouVerzi.Name = "btnStáhnouNovouVerzi"
        Me.btnStáhnouNovouVerzi.Size = New System.Drawing.Size(140, 25)
        Me.btnStáhnouNovouVerzi.TabIndex = 11
        Me.btnStáhnouNovouVerzi.Values.Text = "Stáhnout novější verzi"
        Me.btnStáhnouNovouVerzi.Visible = False
        Me.lblWebVerze.Location = New System.Drawing.Point(207, 64)
        Me.lblWebVerze.Name = "lblWebVerze"
        Me.lblWebVerze.Size = New System.Drawing.Size(72, 20)
        Me.lblWebVerze.TabIndex = 10
        Me.lblWebVerze.Values.Text = "zjišťuje se..."
        Me.lblPcVerze.Location = New System.Drawing.Point(207, 38)
        Me.lblPcVerze.Name = "lblPcVerze"
        Me.lblPcVerze.Size = New System.Drawing.Size(72, 20)
        Me.lblPcVerze.TabIndex = 9
        Me.lblPcVerze.Values.Text = "zjišťuje se..."
        Me.KryptonLabel17.Location = New System.Drawing.Point(110, 64)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel17.TabIndex = 8
        Me.KryptonLabel17.Values.Text = "Nejnovější verze:"
        Me.KryptonLabel16.Location = New System.Drawing.Point(110, 38)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(101, 20)
        Me.KryptonLabel16.TabIndex = 7
        Me.KryptonLabel16.Values.Text = "Používaná verze: "
        Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel3.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(280, 29)
        Me.KryptonLabel3.TabIndex = 6
        Me.KryptonLabel3.Values.Text = "Kontrola nové verze programu"
        Me.KryptonGroup2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLight
        Me.KryptonGroup2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanelLight
        Me.KryptonGroup2.Location = New System.Drawing.Point(8, 45)
        Me.KryptonGroup2.Name = "KryptonGroup2"
        Me.KryptonGroup2.Size = New System.Drawing.Size(792, 160)
        Me.KryptonGroup2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup2.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Control
        Me.KryptonGroup2.StateCommon.Back.Image = CType(resources.GetObject("KryptonGroup2.StateCommon.Back.Image"), System.Drawing.Image)
        Me.KryptonGroup2.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Form
        Me.KryptonGroup2.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonGroup2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup2.StateCommon.Border.Rounding = 4
        Me.KryptonGroup2.TabIndex = 8
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel1.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(142, 29)
        Me.KryptonLabel1.TabIndex = 5
        Me.KryptonLabel1.Values.Text = "Stav programu"
        Me.XtraTabPage2.Controls.Add(Me.panVytvořUpomínku)
        Me.XtraTabPage2.Controls.Add(Me.KryptonButton20)
        Me.XtraTabPage2.Controls.Add(Me.KryptonButton19)
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup17)
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup16)
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup15)
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup14)
        Me.XtraTabPage2.Controls.Add(Me.TempListBox1)
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup12)
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup11)
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup10)
        Me.XtraTabPage2.Controls.Add(Me.KryptonLabel35)
        Me.XtraTabPage2.Controls.Add(Me.PictureBox9)
        Me.XtraTabPage2.Image = CType(resources.GetObject("XtraTabPage2.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "Deska upomínek"
        Me.XtraTabPage2.Size = New System.Drawing.Size(806, 647)
        Me.panVytvořUpomínku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panVytvořUpomínku.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLight
        Me.panVytvořUpomínku.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanelLight
        Me.panVytvořUpomínku.Location = New System.Drawing.Point(323, 14)
        Me.panVytvořUpomínku.Name = "panVytvořUpomínku"
        Me.panVytvořUpomínku.Panel.Controls.Add(Me.PictureBox3)
        Me.panVytvořUpomínku.Panel.Controls.Add(Me.KryptonButton22)
        Me.panVytvořUpomínku.Size = New System.Drawing.Size(203, 54)
        Me.panVytvořUpomínku.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panVytvořUpomínku.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panVytvořUpomínku.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Control
        Me.panVytvořUpomínku.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.panVytvořUpomínku.StateCommon.Border.Rounding = 4
        Me.panVytvořUpomínku.TabIndex = 23
        Me.panVytvořUpomínku.Visible = False
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(45, 44)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 15
        Me.PictureBox3.TabStop = False
        Me.KryptonButton22.Location = New System.Drawing.Point(59, 13)
        Me.KryptonButton22.Name = "KryptonButton22"
        Me.KryptonButton22.Size = New System.Drawing.Size(127, 25)
        Me.KryptonButton22.TabIndex = 0
        Me.KryptonButton22.TabStop = False
        Me.KryptonButton22.Values.Text = "Vytvořit upomínku"
        Me.KryptonButton20.Location = New System.Drawing.Point(708, 14)
        Me.KryptonButton20.Name = "KryptonButton20"
        Me.KryptonButton20.Size = New System.Drawing.Size(46, 25)
        Me.KryptonButton20.TabIndex = 22
        Me.KryptonButton20.TabStop = False
        Me.KryptonButton20.Values.Image = CType(resources.GetObject("KryptonButton20.Values.Image"), System.Drawing.Image)
        Me.KryptonButton20.Values.Text = ""
        Me.KryptonButton20.Visible = False
        Me.KryptonButton19.Location = New System.Drawing.Point(754, 14)
        Me.KryptonButton19.Name = "KryptonButton19"
        Me.KryptonButton19.Size = New System.Drawing.Size(46, 25)
        Me.KryptonButton19.TabIndex = 6
        Me.KryptonButton19.TabStop = False
        Me.KryptonButton19.Values.Image = CType(resources.GetObject("KryptonButton19.Values.Image"), System.Drawing.Image)
        Me.KryptonButton19.Values.Text = ""
        Me.KryptonButton19.Visible = False
        Me.KryptonGroup17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup17.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLight
        Me.KryptonGroup17.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanelLight
        Me.KryptonGroup17.Location = New System.Drawing.Point(8, 561)
        Me.KryptonGroup17.Name = "KryptonGroup17"
        Me.KryptonGroup17.Panel.Controls.Add(Me.KryptonButton17)
        Me.KryptonGroup17.Panel.Controls.Add(Me.KryptonButton18)
        Me.KryptonGroup17.Panel.Controls.Add(Me.KryptonLabel86)
        Me.KryptonGroup17.Panel.Controls.Add(Me.KryptonLabel87)
        Me.KryptonGroup17.Panel.Controls.Add(Me.KryptonLabel88)
        Me.KryptonGroup17.Panel.Controls.Add(Me.KryptonLabel89)
        Me.KryptonGroup17.Panel.Controls.Add(Me.KryptonLabel90)
        Me.KryptonGroup17.Panel.Controls.Add(Me.KryptonLabel91)
        Me.KryptonGroup17.Panel.Controls.Add(Me.KryptonLabel92)
        Me.KryptonGroup17.Size = New System.Drawing.Size(792, 80)
        Me.KryptonGroup17.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup17.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup17.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Control
        Me.KryptonGroup17.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup17.StateCommon.Border.Rounding = 4
        Me.KryptonGroup17.TabIndex = 21
        Me.KryptonButton17.Location = New System.Drawing.Point(760, 3)
        Me.KryptonButton17.Name = "KryptonButton17"
        Me.KryptonButton17.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton17.TabIndex = 23
        Me.KryptonButton17.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton17, "Odstranit upomínku")
        Me.KryptonButton17.Values.Image = CType(resources.GetObject("KryptonButton17.Values.Image"), System.Drawing.Image)
        Me.KryptonButton17.Values.Text = ""
        Me.KryptonButton18.Location = New System.Drawing.Point(732, 3)
        Me.KryptonButton18.Name = "KryptonButton18"
        Me.KryptonButton18.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton18.TabIndex = 2
        Me.KryptonButton18.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton18, "Upravit upomínku")
        Me.KryptonButton18.Values.Image = CType(resources.GetObject("KryptonButton18.Values.Image"), System.Drawing.Image)
        Me.KryptonButton18.Values.Text = ""
        Me.KryptonLabel86.Location = New System.Drawing.Point(624, 12)
        Me.KryptonLabel86.Name = "KryptonLabel86"
        Me.KryptonLabel86.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel86.TabIndex = 22
        Me.KryptonLabel86.Values.Text = "Upomínka č. 001"
        Me.KryptonLabel86.Visible = False
        Me.KryptonLabel87.Location = New System.Drawing.Point(217, 52)
        Me.KryptonLabel87.Name = "KryptonLabel87"
        Me.KryptonLabel87.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel87.TabIndex = 21
        Me.KryptonLabel87.Values.Text = "Datum: 1.1.2011"
        Me.KryptonLabel88.Location = New System.Drawing.Point(596, 52)
        Me.KryptonLabel88.Name = "KryptonLabel88"
        Me.KryptonLabel88.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel88.TabIndex = 20
        Me.KryptonLabel88.Values.Text = "Stav: odloženo"
        Me.KryptonLabel89.Location = New System.Drawing.Point(412, 52)
        Me.KryptonLabel89.Name = "KryptonLabel89"
        Me.KryptonLabel89.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel89.TabIndex = 19
        Me.KryptonLabel89.Values.Text = "Priorita: žádná"
        Me.KryptonLabel90.Location = New System.Drawing.Point(3, 52)
        Me.KryptonLabel90.Name = "KryptonLabel90"
        Me.KryptonLabel90.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel90.TabIndex = 18
        Me.KryptonLabel90.Values.Text = "Vytvořeno: 1.1.2011"
        Me.KryptonLabel91.Location = New System.Drawing.Point(3, 32)
        Me.KryptonLabel91.Name = "KryptonLabel91"
        Me.KryptonLabel91.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel91.TabIndex = 17
        Me.KryptonLabel91.Values.Text = "Popis upomínky"
        Me.KryptonLabel92.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel92.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel92.Name = "KryptonLabel92"
        Me.KryptonLabel92.Size = New System.Drawing.Size(66, 29)
        Me.KryptonLabel92.TabIndex = 16
        Me.KryptonLabel92.Values.Text = "Název"
        Me.KryptonGroup16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup16.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLight
        Me.KryptonGroup16.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanelLight
        Me.KryptonGroup16.Location = New System.Drawing.Point(8, 475)
        Me.KryptonGroup16.Name = "KryptonGroup16"
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonButton15)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonButton16)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonLabel79)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonLabel80)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonLabel81)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonLabel82)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonLabel83)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonLabel84)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonLabel85)
        Me.KryptonGroup16.Size = New System.Drawing.Size(792, 80)
        Me.KryptonGroup16.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup16.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup16.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Control
        Me.KryptonGroup16.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup16.StateCommon.Border.Rounding = 4
        Me.KryptonGroup16.TabIndex = 20
        Me.KryptonButton15.Location = New System.Drawing.Point(760, 3)
        Me.KryptonButton15.Name = "KryptonButton15"
        Me.KryptonButton15.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton15.TabIndex = 23
        Me.KryptonButton15.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton15, "Odstranit upomínku")
        Me.KryptonButton15.Values.Image = CType(resources.GetObject("KryptonButton15.Values.Image"), System.Drawing.Image)
        Me.KryptonButton15.Values.Text = ""
        Me.KryptonButton16.Location = New System.Drawing.Point(732, 3)
        Me.KryptonButton16.Name = "KryptonButton16"
        Me.KryptonButton16.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton16.TabIndex = 2
        Me.KryptonButton16.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton16, "Upravit upomínku")
        Me.KryptonButton16.Values.Image = CType(resources.GetObject("KryptonButton16.Values.Image"), System.Drawing.Image)
        Me.KryptonButton16.Values.Text = ""
        Me.KryptonLabel79.Location = New System.Drawing.Point(624, 12)
        Me.KryptonLabel79.Name = "KryptonLabel79"
        Me.KryptonLabel79.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel79.TabIndex = 22
        Me.KryptonLabel79.Values.Text = "Upomínka č. 001"
        Me.KryptonLabel79.Visible = False
        Me.KryptonLabel80.Location = New System.Drawing.Point(217, 52)
        Me.KryptonLabel80.Name = "KryptonLabel80"
        Me.KryptonLabel80.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel80.TabIndex = 21
        Me.KryptonLabel80.Values.Text = "Datum: 1.1.2011"
        Me.KryptonLabel81.Location = New System.Drawing.Point(596, 52)
        Me.KryptonLabel81.Name = "KryptonLabel81"
        Me.KryptonLabel81.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel81.TabIndex = 20
        Me.KryptonLabel81.Values.Text = "Stav: odloženo"
        Me.KryptonLabel82.Location = New System.Drawing.Point(412, 52)
        Me.KryptonLabel82.Name = "KryptonLabel82"
        Me.KryptonLabel82.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel82.TabIndex = 19
        Me.KryptonLabel82.Values.Text = "Priorita: žádná"
        Me.KryptonLabel83.Location = New System.Drawing.Point(3, 52)
        Me.KryptonLabel83.Name = "KryptonLabel83"
        Me.KryptonLabel83.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel83.TabIndex = 18
        Me.KryptonLabel83.Values.Text = "Vytvořeno: 1.1.2011"
        Me.KryptonLabel84.Location = New System.Drawing.Point(3, 32)
        Me.KryptonLabel84.Name = "KryptonLabel84"
        Me.KryptonLabel84.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel84.TabIndex = 17
        Me.KryptonLabel84.Values.Text = "Popis upomínky"
        Me.KryptonLabel85.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel85.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel85.Name = "KryptonLabel85"
        Me.KryptonLabel85.Size = New System.Drawing.Size(66, 29)
        Me.KryptonLabel85.TabIndex = 16
        Me.KryptonLabel85.Values.Text = "Název"
        Me.KryptonGroup15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup15.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLight
        Me.KryptonGroup15.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanelLight
        Me.KryptonGroup15.Location = New System.Drawing.Point(8, 389)
        Me.KryptonGroup15.Name = "KryptonGroup15"
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonButton13)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonButton14)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonLabel71)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonLabel73)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonLabel74)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonLabel75)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonLabel76)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonLabel77)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonLabel78)
        Me.KryptonGroup15.Size = New System.Drawing.Size(792, 80)
        Me.KryptonGroup15.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup15.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup15.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Control
        Me.KryptonGroup15.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup15.StateCommon.Border.Rounding = 4
        Me.KryptonGroup15.TabIndex = 19
        Me.KryptonButton13.Location = New System.Drawing.Point(760, 3)
        Me.KryptonButton13.Name = "KryptonButton13"
        Me.KryptonButton13.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton13.TabIndex = 23
        Me.KryptonButton13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton13, "Odstranit upomínku")
        Me.KryptonButton13.Values.Image = CType(resources.GetObject("KryptonButton13.Values.Image"), System.Drawing.Image)
        Me.KryptonButton13.Values.Text = ""
        Me.KryptonButton14.Location = New System.Drawing.Point(732, 3)
        Me.KryptonButton14.Name = "KryptonButton14"
        Me.KryptonButton14.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton14.TabIndex = 2
        Me.KryptonButton14.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton14, "Upravit upomínku")
        Me.KryptonButton14.Values.Image = CType(resources.GetObject("KryptonButton14.Values.Image"), System.Drawing.Image)
        Me.KryptonButton14.Values.Text = ""
        Me.KryptonLabel71.Location = New System.Drawing.Point(624, 21)
        Me.KryptonLabel71.Name = "KryptonLabel71"
        Me.KryptonLabel71.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel71.TabIndex = 22
        Me.KryptonLabel71.Values.Text = "Upomínka č. 001"
        Me.KryptonLabel71.Visible = False
        Me.KryptonLabel73.Location = New System.Drawing.Point(217, 52)
        Me.KryptonLabel73.Name = "KryptonLabel73"
        Me.KryptonLabel73.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel73.TabIndex = 21
        Me.KryptonLabel73.Values.Text = "Datum: 1.1.2011"
        Me.KryptonLabel74.Location = New System.Drawing.Point(596, 47)
        Me.KryptonLabel74.Name = "KryptonLabel74"
        Me.KryptonLabel74.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel74.TabIndex = 20
        Me.KryptonLabel74.Values.Text = "Stav: odloženo"
        Me.KryptonLabel75.Location = New System.Drawing.Point(412, 52)
        Me.KryptonLabel75.Name = "KryptonLabel75"
        Me.KryptonLabel75.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel75.TabIndex = 19
        Me.KryptonLabel75.Values.Text = "Priorita: žádná"
        Me.KryptonLabel76.Location = New System.Drawing.Point(3, 52)
        Me.KryptonLabel76.Name = "KryptonLabel76"
        Me.KryptonLabel76.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel76.TabIndex = 18
        Me.KryptonLabel76.Values.Text = "Vytvořeno: 1.1.2011"
        Me.KryptonLabel77.Location = New System.Drawing.Point(3, 32)
        Me.KryptonLabel77.Name = "KryptonLabel77"
        Me.KryptonLabel77.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel77.TabIndex = 17
        Me.KryptonLabel77.Values.Text = "Popis upomínky"
        Me.KryptonLabel78.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel78.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel78.Name = "KryptonLabel78"
        Me.KryptonLabel78.Size = New System.Drawing.Size(66, 29)
        Me.KryptonLabel78.TabIndex = 16
        Me.KryptonLabel78.Values.Text = "Název"
        Me.KryptonGroup14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup14.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackLight
        Me.KryptonGroup14.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanelLight
        Me.KryptonGroup14.Location = New System.Drawing.Point(8, 303)
        Me.KryptonGroup14.Name = "KryptonGroup14"
    End Sub
End Class
