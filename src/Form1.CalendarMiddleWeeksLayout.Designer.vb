Imports Gold_RemindBoard.publicmodule
Imports System.Data.Sql
Partial Public Class Form1

    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'KryptonButton56
        '
        Me.KryptonButton56.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton56.Name = "KryptonButton56"
        Me.KryptonButton56.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton56.TabIndex = 61
        Me.KryptonButton56.Values.Text = "/"
        '
        'KryptonLabel157
        '
        Me.KryptonLabel157.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel157.Name = "KryptonLabel157"
        Me.KryptonLabel157.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel157.TabIndex = 25
        Me.KryptonLabel157.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal4_3
        '
        Me.lblkal4_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal4_3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal4_3.Location = New System.Drawing.Point(0, 0)
        Me.lblkal4_3.Name = "lblkal4_3"
        Me.lblkal4_3.Size = New System.Drawing.Size(102, 29)
        Me.lblkal4_3.TabIndex = 17
        Me.lblkal4_3.Values.Text = "12."
        '
        'kal4_2
        '
        Me.kal4_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal4_2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal4_2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal4_2.Location = New System.Drawing.Point(121, 345)
        Me.kal4_2.Name = "kal4_2"
        '
        'kal4_2.Panel
        '
        Me.kal4_2.Panel.Controls.Add(Me.KryptonButton57)
        Me.kal4_2.Panel.Controls.Add(Me.KryptonLabel159)
        Me.kal4_2.Panel.Controls.Add(Me.lblkal4_2)
        Me.kal4_2.Size = New System.Drawing.Size(106, 92)
        Me.kal4_2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_2.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal4_2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal4_2.StateCommon.Border.Rounding = 4
        Me.kal4_2.TabIndex = 72
        '
        'KryptonButton57
        '
        Me.KryptonButton57.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton57.Name = "KryptonButton57"
        Me.KryptonButton57.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton57.TabIndex = 61
        Me.KryptonButton57.Values.Text = "/"
        '
        'KryptonLabel159
        '
        Me.KryptonLabel159.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel159.Name = "KryptonLabel159"
        Me.KryptonLabel159.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel159.TabIndex = 25
        Me.KryptonLabel159.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal4_2
        '
        Me.lblkal4_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal4_2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal4_2.Location = New System.Drawing.Point(0, 0)
        Me.lblkal4_2.Name = "lblkal4_2"
        Me.lblkal4_2.Size = New System.Drawing.Size(102, 29)
        Me.lblkal4_2.TabIndex = 17
        Me.lblkal4_2.Values.Text = "12."
        '
        'kal3_7
        '
        Me.kal3_7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal3_7.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal3_7.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal3_7.Location = New System.Drawing.Point(691, 245)
        Me.kal3_7.Name = "kal3_7"
        '
        'kal3_7.Panel
        '
        Me.kal3_7.Panel.Controls.Add(Me.KryptonButton46)
        Me.kal3_7.Panel.Controls.Add(Me.KryptonLabel135)
        Me.kal3_7.Panel.Controls.Add(Me.lblkal3_7)
        Me.kal3_7.Size = New System.Drawing.Size(106, 92)
        Me.kal3_7.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_7.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal3_7.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal3_7.StateCommon.Border.Rounding = 4
        Me.kal3_7.TabIndex = 44
        '
        'KryptonButton46
        '
        Me.KryptonButton46.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton46.Name = "KryptonButton46"
        Me.KryptonButton46.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton46.TabIndex = 61
        Me.KryptonButton46.Values.Text = "/"
        '
        'KryptonLabel135
        '
        Me.KryptonLabel135.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel135.Name = "KryptonLabel135"
        Me.KryptonLabel135.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel135.TabIndex = 25
        Me.KryptonLabel135.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal3_7
        '
        Me.lblkal3_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal3_7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal3_7.Location = New System.Drawing.Point(0, 0)
        Me.lblkal3_7.Name = "lblkal3_7"
        Me.lblkal3_7.Size = New System.Drawing.Size(102, 29)
        Me.lblkal3_7.TabIndex = 17
        Me.lblkal3_7.Values.Text = "12."
        '
        'kal3_6
        '
        Me.kal3_6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal3_6.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal3_6.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal3_6.Location = New System.Drawing.Point(577, 245)
        Me.kal3_6.Name = "kal3_6"
        '
        'kal3_6.Panel
        '
        Me.kal3_6.Panel.Controls.Add(Me.KryptonButton47)
        Me.kal3_6.Panel.Controls.Add(Me.KryptonLabel137)
        Me.kal3_6.Panel.Controls.Add(Me.lblkal3_6)
        Me.kal3_6.Size = New System.Drawing.Size(106, 92)
        Me.kal3_6.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_6.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal3_6.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal3_6.StateCommon.Border.Rounding = 4
        Me.kal3_6.TabIndex = 43
        '
        'KryptonButton47
        '
        Me.KryptonButton47.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton47.Name = "KryptonButton47"
        Me.KryptonButton47.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton47.TabIndex = 61
        Me.KryptonButton47.Values.Text = "/"
        '
        'KryptonLabel137
        '
        Me.KryptonLabel137.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel137.Name = "KryptonLabel137"
        Me.KryptonLabel137.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel137.TabIndex = 25
        Me.KryptonLabel137.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal3_6
        '
        Me.lblkal3_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal3_6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal3_6.Location = New System.Drawing.Point(0, 0)
        Me.lblkal3_6.Name = "lblkal3_6"
        Me.lblkal3_6.Size = New System.Drawing.Size(102, 29)
        Me.lblkal3_6.TabIndex = 17
        Me.lblkal3_6.Values.Text = "12."
        '
        'kal3_5
        '
        Me.kal3_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal3_5.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal3_5.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal3_5.Location = New System.Drawing.Point(463, 245)
        Me.kal3_5.Name = "kal3_5"
        '
        'kal3_5.Panel
        '
        Me.kal3_5.Panel.Controls.Add(Me.KryptonButton48)
        Me.kal3_5.Panel.Controls.Add(Me.KryptonLabel139)
        Me.kal3_5.Panel.Controls.Add(Me.lblkal3_5)
        Me.kal3_5.Size = New System.Drawing.Size(106, 92)
        Me.kal3_5.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_5.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal3_5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal3_5.StateCommon.Border.Rounding = 4
        Me.kal3_5.TabIndex = 42
        '
        'KryptonButton48
        '
        Me.KryptonButton48.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton48.Name = "KryptonButton48"
        Me.KryptonButton48.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton48.TabIndex = 61
        Me.KryptonButton48.Values.Text = "/"
        '
        'KryptonLabel139
        '
        Me.KryptonLabel139.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel139.Name = "KryptonLabel139"
        Me.KryptonLabel139.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel139.TabIndex = 25
        Me.KryptonLabel139.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal3_5
        '
        Me.lblkal3_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal3_5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal3_5.Location = New System.Drawing.Point(0, 0)
        Me.lblkal3_5.Name = "lblkal3_5"
        Me.lblkal3_5.Size = New System.Drawing.Size(102, 29)
        Me.lblkal3_5.TabIndex = 17
        Me.lblkal3_5.Values.Text = "12."
        '
        'kal3_4
        '
        Me.kal3_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal3_4.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal3_4.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal3_4.Location = New System.Drawing.Point(349, 245)
        Me.kal3_4.Name = "kal3_4"
        '
        'kal3_4.Panel
        '
        Me.kal3_4.Panel.Controls.Add(Me.KryptonButton49)
        Me.kal3_4.Panel.Controls.Add(Me.KryptonLabel141)
        Me.kal3_4.Panel.Controls.Add(Me.lblkal3_4)
        Me.kal3_4.Size = New System.Drawing.Size(106, 92)
        Me.kal3_4.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_4.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_4.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal3_4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal3_4.StateCommon.Border.Rounding = 4
        Me.kal3_4.TabIndex = 41
        '
        'KryptonButton49
        '
        Me.KryptonButton49.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton49.Name = "KryptonButton49"
        Me.KryptonButton49.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton49.TabIndex = 61
        Me.KryptonButton49.Values.Text = "/"
        '
        'KryptonLabel141
        '
        Me.KryptonLabel141.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel141.Name = "KryptonLabel141"
        Me.KryptonLabel141.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel141.TabIndex = 25
        Me.KryptonLabel141.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal3_4
        '
        Me.lblkal3_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal3_4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal3_4.Location = New System.Drawing.Point(0, 0)
        Me.lblkal3_4.Name = "lblkal3_4"
        Me.lblkal3_4.Size = New System.Drawing.Size(102, 29)
        Me.lblkal3_4.TabIndex = 17
        Me.lblkal3_4.Values.Text = "12."
        '
        'kal3_3
        '
        Me.kal3_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal3_3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal3_3.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal3_3.Location = New System.Drawing.Point(235, 245)
        Me.kal3_3.Name = "kal3_3"
        '
        'kal3_3.Panel
        '
        Me.kal3_3.Panel.Controls.Add(Me.KryptonButton50)
        Me.kal3_3.Panel.Controls.Add(Me.KryptonLabel143)
        Me.kal3_3.Panel.Controls.Add(Me.lblkal3_3)
        Me.kal3_3.Size = New System.Drawing.Size(106, 92)
        Me.kal3_3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_3.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal3_3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal3_3.StateCommon.Border.Rounding = 4
        Me.kal3_3.TabIndex = 40
        '
        'KryptonButton50
        '
        Me.KryptonButton50.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton50.Name = "KryptonButton50"
        Me.KryptonButton50.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton50.TabIndex = 61
        Me.KryptonButton50.Values.Text = "/"
        '
        'KryptonLabel143
        '
        Me.KryptonLabel143.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel143.Name = "KryptonLabel143"
        Me.KryptonLabel143.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel143.TabIndex = 25
        Me.KryptonLabel143.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal3_3
        '
        Me.lblkal3_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal3_3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal3_3.Location = New System.Drawing.Point(0, 0)
        Me.lblkal3_3.Name = "lblkal3_3"
        Me.lblkal3_3.Size = New System.Drawing.Size(102, 29)
        Me.lblkal3_3.TabIndex = 17
        Me.lblkal3_3.Values.Text = "12."
        '
        'kal3_2
        '
        Me.kal3_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal3_2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal3_2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal3_2.Location = New System.Drawing.Point(121, 245)
        Me.kal3_2.Name = "kal3_2"
        '
        'kal3_2.Panel
        '
        Me.kal3_2.Panel.Controls.Add(Me.KryptonButton51)
        Me.kal3_2.Panel.Controls.Add(Me.KryptonLabel145)
        Me.kal3_2.Panel.Controls.Add(Me.lblkal3_2)
        Me.kal3_2.Size = New System.Drawing.Size(106, 92)
        Me.kal3_2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_2.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal3_2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal3_2.StateCommon.Border.Rounding = 4
        Me.kal3_2.TabIndex = 39
        '
        'KryptonButton51
        '
        Me.KryptonButton51.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton51.Name = "KryptonButton51"
        Me.KryptonButton51.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton51.TabIndex = 61
        Me.KryptonButton51.Values.Text = "/"
        '
        'KryptonLabel145
        '
        Me.KryptonLabel145.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel145.Name = "KryptonLabel145"
        Me.KryptonLabel145.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel145.TabIndex = 25
        Me.KryptonLabel145.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal3_2
        '
        Me.lblkal3_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal3_2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal3_2.Location = New System.Drawing.Point(0, 0)
        Me.lblkal3_2.Name = "lblkal3_2"
        Me.lblkal3_2.Size = New System.Drawing.Size(102, 29)
        Me.lblkal3_2.TabIndex = 17
        Me.lblkal3_2.Values.Text = "12."
        '
        'kal2_7
        '
        Me.kal2_7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal2_7.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal2_7.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal2_7.Location = New System.Drawing.Point(691, 145)
        Me.kal2_7.Name = "kal2_7"
        '
        'kal2_7.Panel
        '
        Me.kal2_7.Panel.Controls.Add(Me.KryptonButton40)
        Me.kal2_7.Panel.Controls.Add(Me.KryptonLabel119)
        Me.kal2_7.Panel.Controls.Add(Me.lblkal2_7)
        Me.kal2_7.Size = New System.Drawing.Size(106, 92)
        Me.kal2_7.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_7.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal2_7.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal2_7.StateCommon.Border.Rounding = 4
        Me.kal2_7.TabIndex = 37
        '
        'KryptonButton40
        '
        Me.KryptonButton40.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton40.Name = "KryptonButton40"
        Me.KryptonButton40.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton40.TabIndex = 61
        Me.KryptonButton40.Values.Text = "/"
        '
        'KryptonLabel119
        '
        Me.KryptonLabel119.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel119.Name = "KryptonLabel119"
        Me.KryptonLabel119.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel119.TabIndex = 25
        Me.KryptonLabel119.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal2_7
        '
        Me.lblkal2_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal2_7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal2_7.Location = New System.Drawing.Point(0, 0)
        Me.lblkal2_7.Name = "lblkal2_7"
        Me.lblkal2_7.Size = New System.Drawing.Size(102, 29)
        Me.lblkal2_7.TabIndex = 17
        Me.lblkal2_7.Values.Text = "12."
        '
        'kal2_6
        '
        Me.kal2_6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal2_6.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal2_6.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal2_6.Location = New System.Drawing.Point(577, 145)
        Me.kal2_6.Name = "kal2_6"
        '
        'kal2_6.Panel
        '
        Me.kal2_6.Panel.Controls.Add(Me.KryptonButton41)
        Me.kal2_6.Panel.Controls.Add(Me.KryptonLabel123)
        Me.kal2_6.Panel.Controls.Add(Me.lblkal2_6)
        Me.kal2_6.Size = New System.Drawing.Size(106, 92)
        Me.kal2_6.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_6.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal2_6.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal2_6.StateCommon.Border.Rounding = 4
        Me.kal2_6.TabIndex = 36
        '
        'KryptonButton41
        '
        Me.KryptonButton41.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton41.Name = "KryptonButton41"
        Me.KryptonButton41.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton41.TabIndex = 61
        Me.KryptonButton41.Values.Text = "/"
        '
        'KryptonLabel123
        '
        Me.KryptonLabel123.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel123.Name = "KryptonLabel123"
        Me.KryptonLabel123.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel123.TabIndex = 25
        Me.KryptonLabel123.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal2_6
        '
        Me.lblkal2_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal2_6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal2_6.Location = New System.Drawing.Point(0, 0)
        Me.lblkal2_6.Name = "lblkal2_6"
        Me.lblkal2_6.Size = New System.Drawing.Size(102, 29)
        Me.lblkal2_6.TabIndex = 17
        Me.lblkal2_6.Values.Text = "12."
        '
        'kal2_5
        '
        Me.kal2_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal2_5.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal2_5.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal2_5.Location = New System.Drawing.Point(463, 145)
        Me.kal2_5.Name = "kal2_5"
        '
        'kal2_5.Panel
        '
        Me.kal2_5.Panel.Controls.Add(Me.KryptonButton42)
        Me.kal2_5.Panel.Controls.Add(Me.KryptonLabel125)
        Me.kal2_5.Panel.Controls.Add(Me.lblkal2_5)
        Me.kal2_5.Size = New System.Drawing.Size(106, 92)
        Me.kal2_5.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_5.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal2_5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal2_5.StateCommon.Border.Rounding = 4
        Me.kal2_5.TabIndex = 35
        '
        'KryptonButton42
        '
        Me.KryptonButton42.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton42.Name = "KryptonButton42"
        Me.KryptonButton42.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton42.TabIndex = 61
        Me.KryptonButton42.Values.Text = "/"
        '
        'KryptonLabel125
        '
        Me.KryptonLabel125.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel125.Name = "KryptonLabel125"
        Me.KryptonLabel125.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel125.TabIndex = 25
        Me.KryptonLabel125.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal2_5
        '
        Me.lblkal2_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal2_5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal2_5.Location = New System.Drawing.Point(0, 0)
        Me.lblkal2_5.Name = "lblkal2_5"
        Me.lblkal2_5.Size = New System.Drawing.Size(102, 29)
        Me.lblkal2_5.TabIndex = 17
        Me.lblkal2_5.Values.Text = "12."
        '
        'kal2_4
        '
        Me.kal2_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal2_4.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal2_4.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal2_4.Location = New System.Drawing.Point(349, 145)
        Me.kal2_4.Name = "kal2_4"
        '
        'kal2_4.Panel
        '
        Me.kal2_4.Panel.Controls.Add(Me.KryptonButton43)
        Me.kal2_4.Panel.Controls.Add(Me.KryptonLabel127)
        Me.kal2_4.Panel.Controls.Add(Me.lblkal2_4)
        Me.kal2_4.Size = New System.Drawing.Size(106, 92)
        Me.kal2_4.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_4.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_4.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal2_4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal2_4.StateCommon.Border.Rounding = 4
        Me.kal2_4.TabIndex = 34
        '
        'KryptonButton43
        '
        Me.KryptonButton43.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton43.Name = "KryptonButton43"
        Me.KryptonButton43.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton43.TabIndex = 61
        Me.KryptonButton43.Values.Text = "/"
        '
        'KryptonLabel127
        '
        Me.KryptonLabel127.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel127.Name = "KryptonLabel127"
        Me.KryptonLabel127.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel127.TabIndex = 25
        Me.KryptonLabel127.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal2_4
        '
        Me.lblkal2_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal2_4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal2_4.Location = New System.Drawing.Point(0, 0)
        Me.lblkal2_4.Name = "lblkal2_4"
        Me.lblkal2_4.Size = New System.Drawing.Size(102, 29)
        Me.lblkal2_4.TabIndex = 17
        Me.lblkal2_4.Values.Text = "12."
        '
        'kal2_3
        '
        Me.kal2_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal2_3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal2_3.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal2_3.Location = New System.Drawing.Point(235, 145)
        Me.kal2_3.Name = "kal2_3"
        '
        'kal2_3.Panel
        '
        Me.kal2_3.Panel.Controls.Add(Me.KryptonButton44)
        Me.kal2_3.Panel.Controls.Add(Me.KryptonLabel129)
        Me.kal2_3.Panel.Controls.Add(Me.lblkal2_3)
        Me.kal2_3.Size = New System.Drawing.Size(106, 92)
        Me.kal2_3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_3.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal2_3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal2_3.StateCommon.Border.Rounding = 4
        Me.kal2_3.TabIndex = 33
        '
        'KryptonButton44
        '
        Me.KryptonButton44.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton44.Name = "KryptonButton44"
        Me.KryptonButton44.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton44.TabIndex = 61
        Me.KryptonButton44.Values.Text = "/"
        '
        'KryptonLabel129
        '
        Me.KryptonLabel129.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel129.Name = "KryptonLabel129"
        Me.KryptonLabel129.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel129.TabIndex = 25
        Me.KryptonLabel129.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal2_3
        '
        Me.lblkal2_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal2_3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal2_3.Location = New System.Drawing.Point(0, 0)
        Me.lblkal2_3.Name = "lblkal2_3"
        Me.lblkal2_3.Size = New System.Drawing.Size(102, 29)
        Me.lblkal2_3.TabIndex = 17
        Me.lblkal2_3.Values.Text = "12."
        '
        'kal2_2
        '
        Me.kal2_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal2_2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal2_2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal2_2.Location = New System.Drawing.Point(121, 145)
        Me.kal2_2.Name = "kal2_2"
        '
        'kal2_2.Panel
        '
        Me.kal2_2.Panel.Controls.Add(Me.KryptonButton45)
        Me.kal2_2.Panel.Controls.Add(Me.KryptonLabel131)
        Me.kal2_2.Panel.Controls.Add(Me.lblkal2_2)
        Me.kal2_2.Size = New System.Drawing.Size(106, 92)
        Me.kal2_2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_2.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal2_2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal2_2.StateCommon.Border.Rounding = 4
        Me.kal2_2.TabIndex = 32
        '
        'KryptonButton45
        '
        Me.KryptonButton45.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton45.Name = "KryptonButton45"
        Me.KryptonButton45.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton45.TabIndex = 61
        Me.KryptonButton45.Values.Text = "/"
        '
        'KryptonLabel131
        '
        Me.KryptonLabel131.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel131.Name = "KryptonLabel131"
        Me.KryptonLabel131.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel131.TabIndex = 25
        Me.KryptonLabel131.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal2_2
        '
        Me.lblkal2_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal2_2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal2_2.Location = New System.Drawing.Point(0, 0)
        Me.lblkal2_2.Name = "lblkal2_2"
        Me.lblkal2_2.Size = New System.Drawing.Size(102, 29)
        Me.lblkal2_2.TabIndex = 17
        Me.lblkal2_2.Values.Text = "12."
        '
        'kal6_1
        '
        Me.kal6_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal6_1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal6_1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal6_1.Location = New System.Drawing.Point(8, 545)
        Me.kal6_1.Name = "kal6_1"
        '
        'kal6_1.Panel
        '
        Me.kal6_1.Panel.Controls.Add(Me.KryptonButton39)
        Me.kal6_1.Panel.Controls.Add(Me.KryptonLabel189)
        Me.kal6_1.Panel.Controls.Add(Me.lblkal6_1)
        Me.kal6_1.Size = New System.Drawing.Size(106, 92)
        Me.kal6_1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_1.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal6_1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal6_1.StateCommon.Border.Rounding = 4
        Me.kal6_1.TabIndex = 47
        '
        'KryptonButton39
        '
        Me.KryptonButton39.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton39.Name = "KryptonButton39"
        Me.KryptonButton39.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton39.TabIndex = 61
        Me.KryptonButton39.Values.Text = "/"
        '
        'KryptonLabel189
        '
        Me.KryptonLabel189.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel189.Name = "KryptonLabel189"
        Me.KryptonLabel189.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel189.TabIndex = 25
        Me.KryptonLabel189.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal6_1
        '
        Me.lblkal6_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal6_1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal6_1.Location = New System.Drawing.Point(0, 0)
        Me.lblkal6_1.Name = "lblkal6_1"
        Me.lblkal6_1.Size = New System.Drawing.Size(102, 29)
        Me.lblkal6_1.TabIndex = 17
        Me.lblkal6_1.Values.Text = "12."
        '
        'kal5_1
        '
        Me.kal5_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal5_1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal5_1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal5_1.Location = New System.Drawing.Point(8, 445)
        Me.kal5_1.Name = "kal5_1"
        '
        'kal5_1.Panel
        '
        Me.kal5_1.Panel.Controls.Add(Me.KryptonButton38)
        Me.kal5_1.Panel.Controls.Add(Me.KryptonLabel175)
        Me.kal5_1.Panel.Controls.Add(Me.lblkal5_1)
        Me.kal5_1.Size = New System.Drawing.Size(106, 92)
        Me.kal5_1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_1.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal5_1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal5_1.StateCommon.Border.Rounding = 4
        Me.kal5_1.TabIndex = 46
        '
        'KryptonButton38
        '
        Me.KryptonButton38.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton38.Name = "KryptonButton38"
        Me.KryptonButton38.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton38.TabIndex = 61
        Me.KryptonButton38.Values.Text = "/"
        '
        'KryptonLabel175
        '
        Me.KryptonLabel175.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel175.Name = "KryptonLabel175"
        Me.KryptonLabel175.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel175.TabIndex = 25
        Me.KryptonLabel175.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal5_1
        '
        Me.lblkal5_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal5_1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal5_1.Location = New System.Drawing.Point(0, 0)
        Me.lblkal5_1.Name = "lblkal5_1"
        Me.lblkal5_1.Size = New System.Drawing.Size(102, 29)
        Me.lblkal5_1.TabIndex = 17
        Me.lblkal5_1.Values.Text = "12."
        '
        'kal4_1
        '
        Me.kal4_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal4_1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal4_1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal4_1.Location = New System.Drawing.Point(8, 345)
        Me.kal4_1.Name = "kal4_1"
        '
        'kal4_1.Panel
        '
        Me.kal4_1.Panel.Controls.Add(Me.KryptonButton36)
        Me.kal4_1.Panel.Controls.Add(Me.KryptonLabel161)
        Me.kal4_1.Panel.Controls.Add(Me.lblkal4_1)
        Me.kal4_1.Size = New System.Drawing.Size(106, 92)
        Me.kal4_1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_1.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal4_1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal4_1.StateCommon.Border.Rounding = 4
        Me.kal4_1.TabIndex = 45
        '
        'KryptonButton36
        '
        Me.KryptonButton36.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton36.Name = "KryptonButton36"
        Me.KryptonButton36.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton36.TabIndex = 61
        Me.KryptonButton36.Values.Text = "/"
        '
        'KryptonLabel161
        '
        Me.KryptonLabel161.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel161.Name = "KryptonLabel161"
        Me.KryptonLabel161.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel161.TabIndex = 25
        Me.KryptonLabel161.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal4_1
        '
        Me.lblkal4_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal4_1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal4_1.Location = New System.Drawing.Point(0, 0)
        Me.lblkal4_1.Name = "lblkal4_1"
        Me.lblkal4_1.Size = New System.Drawing.Size(102, 29)
        Me.lblkal4_1.TabIndex = 17
        Me.lblkal4_1.Values.Text = "12."
        '
        'kal3_1
        '
        Me.kal3_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal3_1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal3_1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal3_1.Location = New System.Drawing.Point(8, 245)
        Me.kal3_1.Name = "kal3_1"
        '
        'kal3_1.Panel
        '
        Me.kal3_1.Panel.Controls.Add(Me.KryptonButton35)
        Me.kal3_1.Panel.Controls.Add(Me.KryptonLabel147)
        Me.kal3_1.Panel.Controls.Add(Me.lblkal3_1)
        Me.kal3_1.Size = New System.Drawing.Size(106, 92)
        Me.kal3_1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
    End Sub

End Class
