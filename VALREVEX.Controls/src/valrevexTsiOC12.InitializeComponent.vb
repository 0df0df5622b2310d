Partial Public Class valrevexTsiOC12
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region " Windows Form Designer generated code "

    'This procedure is required for the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pnlTsi = New System.Windows.Forms.Panel()
        Me.BulkF = New System.Windows.Forms.Label()
        Me.BulkE = New System.Windows.Forms.Label()
        Me.BulkD = New System.Windows.Forms.Label()
        Me.BulkC = New System.Windows.Forms.Label()
        Me.BulkB = New System.Windows.Forms.Label()
        Me.BulkA = New System.Windows.Forms.Label()
        Me.cbwF28 = New System.Windows.Forms.Label()
        Me.cbwF27 = New System.Windows.Forms.Label()
        Me.cbwF26 = New System.Windows.Forms.Label()
        Me.cbwF23 = New System.Windows.Forms.Label()
        Me.cbwF24 = New System.Windows.Forms.Label()
        Me.cbwF25 = New System.Windows.Forms.Label()
        Me.cbwF22 = New System.Windows.Forms.Label()
        Me.cbwF21 = New System.Windows.Forms.Label()
        Me.cbwF18 = New System.Windows.Forms.Label()
        Me.cbwF19 = New System.Windows.Forms.Label()
        Me.cbwF20 = New System.Windows.Forms.Label()
        Me.cbwF17 = New System.Windows.Forms.Label()
        Me.cbwF16 = New System.Windows.Forms.Label()
        Me.cbwF13 = New System.Windows.Forms.Label()
        Me.cbwF14 = New System.Windows.Forms.Label()
        Me.cbwF15 = New System.Windows.Forms.Label()
        Me.cbwF12 = New System.Windows.Forms.Label()
        Me.cbwF11 = New System.Windows.Forms.Label()
        Me.cbwF8 = New System.Windows.Forms.Label()
        Me.cbwF9 = New System.Windows.Forms.Label()
        Me.cbwF10 = New System.Windows.Forms.Label()
        Me.cbwF7 = New System.Windows.Forms.Label()
        Me.cbwF6 = New System.Windows.Forms.Label()
        Me.cbwF3 = New System.Windows.Forms.Label()
        Me.cbwF4 = New System.Windows.Forms.Label()
        Me.cbwF5 = New System.Windows.Forms.Label()
        Me.cbwF2 = New System.Windows.Forms.Label()
        Me.cbwF1 = New System.Windows.Forms.Label()
        Me.cbwE28 = New System.Windows.Forms.Label()
        Me.cbwE27 = New System.Windows.Forms.Label()
        Me.cbwE26 = New System.Windows.Forms.Label()
        Me.cbwE23 = New System.Windows.Forms.Label()
        Me.cbwE24 = New System.Windows.Forms.Label()
        Me.cbwE25 = New System.Windows.Forms.Label()
        Me.cbwE22 = New System.Windows.Forms.Label()
        Me.cbwE21 = New System.Windows.Forms.Label()
        Me.cbwE18 = New System.Windows.Forms.Label()
        Me.cbwE19 = New System.Windows.Forms.Label()
        Me.cbwE20 = New System.Windows.Forms.Label()
        Me.cbwE17 = New System.Windows.Forms.Label()
        Me.cbwE16 = New System.Windows.Forms.Label()
        Me.cbwE13 = New System.Windows.Forms.Label()
        Me.cbwE14 = New System.Windows.Forms.Label()
        Me.cbwE15 = New System.Windows.Forms.Label()
        Me.cbwE12 = New System.Windows.Forms.Label()
        Me.cbwE11 = New System.Windows.Forms.Label()
        Me.cbwE8 = New System.Windows.Forms.Label()
        Me.cbwE9 = New System.Windows.Forms.Label()
        Me.cbwE10 = New System.Windows.Forms.Label()
        Me.cbwE7 = New System.Windows.Forms.Label()
        Me.cbwE6 = New System.Windows.Forms.Label()
        Me.cbwE3 = New System.Windows.Forms.Label()
        Me.cbwE4 = New System.Windows.Forms.Label()
        Me.cbwE5 = New System.Windows.Forms.Label()
        Me.cbwE2 = New System.Windows.Forms.Label()
        Me.cbwE1 = New System.Windows.Forms.Label()
        Me.cbwD28 = New System.Windows.Forms.Label()
        Me.cbwD27 = New System.Windows.Forms.Label()
        Me.cbwD26 = New System.Windows.Forms.Label()
        Me.cbwD23 = New System.Windows.Forms.Label()
        Me.cbwD24 = New System.Windows.Forms.Label()
        Me.cbwD25 = New System.Windows.Forms.Label()
        Me.cbwD22 = New System.Windows.Forms.Label()
        Me.cbwD21 = New System.Windows.Forms.Label()
        Me.cbwD18 = New System.Windows.Forms.Label()
        Me.cbwD19 = New System.Windows.Forms.Label()
        Me.cbwD20 = New System.Windows.Forms.Label()
        Me.cbwD17 = New System.Windows.Forms.Label()
        Me.cbwD16 = New System.Windows.Forms.Label()
        Me.cbwD13 = New System.Windows.Forms.Label()
        Me.cbwD14 = New System.Windows.Forms.Label()
        Me.cbwD15 = New System.Windows.Forms.Label()
        Me.cbwD12 = New System.Windows.Forms.Label()
        Me.cbwD11 = New System.Windows.Forms.Label()
        Me.cbwD8 = New System.Windows.Forms.Label()
        Me.cbwD9 = New System.Windows.Forms.Label()
        Me.cbwD10 = New System.Windows.Forms.Label()
        Me.cbwD7 = New System.Windows.Forms.Label()
        Me.cbwD6 = New System.Windows.Forms.Label()
        Me.cbwD3 = New System.Windows.Forms.Label()
        Me.cbwD4 = New System.Windows.Forms.Label()
        Me.cbwD5 = New System.Windows.Forms.Label()
        Me.cbwD2 = New System.Windows.Forms.Label()
        Me.cbwD1 = New System.Windows.Forms.Label()
        Me.cbwC28 = New System.Windows.Forms.Label()
        Me.cbwC27 = New System.Windows.Forms.Label()
        Me.cbwC26 = New System.Windows.Forms.Label()
        Me.cbwC23 = New System.Windows.Forms.Label()
        Me.cbwC24 = New System.Windows.Forms.Label()
        Me.cbwC25 = New System.Windows.Forms.Label()
        Me.cbwC22 = New System.Windows.Forms.Label()
        Me.cbwC21 = New System.Windows.Forms.Label()
        Me.cbwC18 = New System.Windows.Forms.Label()
        Me.cbwC19 = New System.Windows.Forms.Label()
        Me.cbwC20 = New System.Windows.Forms.Label()
        Me.cbwC17 = New System.Windows.Forms.Label()
        Me.cbwC16 = New System.Windows.Forms.Label()
        Me.cbwC13 = New System.Windows.Forms.Label()
        Me.cbwC14 = New System.Windows.Forms.Label()
        Me.cbwC15 = New System.Windows.Forms.Label()
        Me.cbwC12 = New System.Windows.Forms.Label()
        Me.cbwC11 = New System.Windows.Forms.Label()
        Me.cbwC8 = New System.Windows.Forms.Label()
        Me.cbwC9 = New System.Windows.Forms.Label()
        Me.cbwC10 = New System.Windows.Forms.Label()
        Me.cbwC7 = New System.Windows.Forms.Label()
        Me.cbwC6 = New System.Windows.Forms.Label()
        Me.cbwC3 = New System.Windows.Forms.Label()
        Me.cbwC4 = New System.Windows.Forms.Label()
        Me.cbwC5 = New System.Windows.Forms.Label()
        Me.cbwC2 = New System.Windows.Forms.Label()
        Me.cbwC1 = New System.Windows.Forms.Label()
        Me.cbwB28 = New System.Windows.Forms.Label()
        Me.cbwB27 = New System.Windows.Forms.Label()
        Me.cbwB26 = New System.Windows.Forms.Label()
        Me.cbwB23 = New System.Windows.Forms.Label()
        Me.cbwB24 = New System.Windows.Forms.Label()
        Me.cbwB25 = New System.Windows.Forms.Label()
        Me.cbwB22 = New System.Windows.Forms.Label()
        Me.cbwB21 = New System.Windows.Forms.Label()
        Me.cbwB18 = New System.Windows.Forms.Label()
        Me.cbwB19 = New System.Windows.Forms.Label()
        Me.cbwB20 = New System.Windows.Forms.Label()
        Me.cbwB17 = New System.Windows.Forms.Label()
        Me.cbwB16 = New System.Windows.Forms.Label()
        Me.cbwB13 = New System.Windows.Forms.Label()
        Me.cbwB14 = New System.Windows.Forms.Label()
        Me.cbwB15 = New System.Windows.Forms.Label()
        Me.cbwB12 = New System.Windows.Forms.Label()
        Me.cbwB11 = New System.Windows.Forms.Label()
        Me.cbwB8 = New System.Windows.Forms.Label()
        Me.cbwB9 = New System.Windows.Forms.Label()
        Me.cbwB10 = New System.Windows.Forms.Label()
        Me.cbwB7 = New System.Windows.Forms.Label()
        Me.cbwB6 = New System.Windows.Forms.Label()
        Me.cbwB3 = New System.Windows.Forms.Label()
        Me.cbwB4 = New System.Windows.Forms.Label()
        Me.cbwB5 = New System.Windows.Forms.Label()
        Me.cbwB2 = New System.Windows.Forms.Label()
        Me.cbwB1 = New System.Windows.Forms.Label()
        Me.cbwA28 = New System.Windows.Forms.Label()
        Me.cbwA27 = New System.Windows.Forms.Label()
        Me.cbwA26 = New System.Windows.Forms.Label()
        Me.cbwA23 = New System.Windows.Forms.Label()
        Me.cbwA24 = New System.Windows.Forms.Label()
        Me.cbwA25 = New System.Windows.Forms.Label()
        Me.cbwA22 = New System.Windows.Forms.Label()
        Me.cbwA21 = New System.Windows.Forms.Label()
        Me.cbwA18 = New System.Windows.Forms.Label()
        Me.cbwA19 = New System.Windows.Forms.Label()
        Me.cbwA20 = New System.Windows.Forms.Label()
        Me.cbwA17 = New System.Windows.Forms.Label()
        Me.cbwA16 = New System.Windows.Forms.Label()
        Me.cbwA13 = New System.Windows.Forms.Label()
        Me.cbwA14 = New System.Windows.Forms.Label()
        Me.cbwA15 = New System.Windows.Forms.Label()
        Me.cbwA12 = New System.Windows.Forms.Label()
        Me.cbwA11 = New System.Windows.Forms.Label()
        Me.cbwA8 = New System.Windows.Forms.Label()
        Me.cbwA9 = New System.Windows.Forms.Label()
        Me.cbwA10 = New System.Windows.Forms.Label()
        Me.cbwA7 = New System.Windows.Forms.Label()
        Me.cbwA6 = New System.Windows.Forms.Label()
        Me.cbwA3 = New System.Windows.Forms.Label()
        Me.cbwA4 = New System.Windows.Forms.Label()
        Me.cbwA5 = New System.Windows.Forms.Label()
        Me.cbwA2 = New System.Windows.Forms.Label()
        Me.cbwA1 = New System.Windows.Forms.Label()
        Me.PortX28 = New System.Windows.Forms.Label()
        Me.PortX27 = New System.Windows.Forms.Label()
        Me.PortX26 = New System.Windows.Forms.Label()
        Me.PortX23 = New System.Windows.Forms.Label()
        Me.PortX24 = New System.Windows.Forms.Label()
        Me.PortX25 = New System.Windows.Forms.Label()
        Me.PortX22 = New System.Windows.Forms.Label()
        Me.PortX21 = New System.Windows.Forms.Label()
        Me.PortX18 = New System.Windows.Forms.Label()
        Me.PortX19 = New System.Windows.Forms.Label()
        Me.PortX20 = New System.Windows.Forms.Label()
        Me.PortX17 = New System.Windows.Forms.Label()
        Me.PortX16 = New System.Windows.Forms.Label()
        Me.PortX13 = New System.Windows.Forms.Label()
        Me.PortX14 = New System.Windows.Forms.Label()
        Me.PortX15 = New System.Windows.Forms.Label()
        Me.PortX12 = New System.Windows.Forms.Label()
        Me.PortX11 = New System.Windows.Forms.Label()
        Me.PortX8 = New System.Windows.Forms.Label()
        Me.PortX9 = New System.Windows.Forms.Label()
        Me.PortX10 = New System.Windows.Forms.Label()
        Me.PortX7 = New System.Windows.Forms.Label()
        Me.PortX6 = New System.Windows.Forms.Label()
        Me.PortX3 = New System.Windows.Forms.Label()
        Me.PortX4 = New System.Windows.Forms.Label()
        Me.PortX5 = New System.Windows.Forms.Label()
        Me.PortX2 = New System.Windows.Forms.Label()
        Me.PortX1 = New System.Windows.Forms.Label()
        Me.cmPort = New System.Windows.Forms.ContextMenu()
        Me.ClearVt = New System.Windows.Forms.MenuItem()
        Me.EditVT = New System.Windows.Forms.MenuItem()
        Me.vc1 = New System.Windows.Forms.MenuItem()
        Me.vt1 = New System.Windows.Forms.MenuItem()
        Me.vt2 = New System.Windows.Forms.MenuItem()
        Me.vt3 = New System.Windows.Forms.MenuItem()
        Me.vt4 = New System.Windows.Forms.MenuItem()
        Me.vt5 = New System.Windows.Forms.MenuItem()
        Me.vt6 = New System.Windows.Forms.MenuItem()
        Me.vt7 = New System.Windows.Forms.MenuItem()
        Me.vt8 = New System.Windows.Forms.MenuItem()
        Me.vt9 = New System.Windows.Forms.MenuItem()
        Me.vt10 = New System.Windows.Forms.MenuItem()
        Me.vt11 = New System.Windows.Forms.MenuItem()
        Me.vt12 = New System.Windows.Forms.MenuItem()
        Me.vt13 = New System.Windows.Forms.MenuItem()
        Me.vt14 = New System.Windows.Forms.MenuItem()
        Me.vt15 = New System.Windows.Forms.MenuItem()
        Me.vt16 = New System.Windows.Forms.MenuItem()
        Me.vt17 = New System.Windows.Forms.MenuItem()
        Me.vt18 = New System.Windows.Forms.MenuItem()
        Me.vt19 = New System.Windows.Forms.MenuItem()
        Me.vt20 = New System.Windows.Forms.MenuItem()
        Me.vt21 = New System.Windows.Forms.MenuItem()
        Me.vt22 = New System.Windows.Forms.MenuItem()
        Me.vt23 = New System.Windows.Forms.MenuItem()
        Me.vt24 = New System.Windows.Forms.MenuItem()
        Me.vt25 = New System.Windows.Forms.MenuItem()
        Me.vt26 = New System.Windows.Forms.MenuItem()
        Me.vt27 = New System.Windows.Forms.MenuItem()
        Me.vt28 = New System.Windows.Forms.MenuItem()
        Me.HpVt = New System.Windows.Forms.MenuItem()
        Me.hp1 = New System.Windows.Forms.MenuItem()
        Me.vp1 = New System.Windows.Forms.MenuItem()
        Me.vp2 = New System.Windows.Forms.MenuItem()
        Me.vp3 = New System.Windows.Forms.MenuItem()
        Me.vp4 = New System.Windows.Forms.MenuItem()
        Me.vp5 = New System.Windows.Forms.MenuItem()
        Me.vp6 = New System.Windows.Forms.MenuItem()
        Me.vp7 = New System.Windows.Forms.MenuItem()
        Me.vp8 = New System.Windows.Forms.MenuItem()
        Me.vp9 = New System.Windows.Forms.MenuItem()
        Me.vp10 = New System.Windows.Forms.MenuItem()
        Me.vp11 = New System.Windows.Forms.MenuItem()
        Me.vp12 = New System.Windows.Forms.MenuItem()
        Me.vp13 = New System.Windows.Forms.MenuItem()
        Me.vp14 = New System.Windows.Forms.MenuItem()
        Me.vp15 = New System.Windows.Forms.MenuItem()
        Me.vp16 = New System.Windows.Forms.MenuItem()
        Me.vp17 = New System.Windows.Forms.MenuItem()
        Me.vp18 = New System.Windows.Forms.MenuItem()
        Me.vp19 = New System.Windows.Forms.MenuItem()
        Me.vp20 = New System.Windows.Forms.MenuItem()
        Me.vp21 = New System.Windows.Forms.MenuItem()
        Me.vp22 = New System.Windows.Forms.MenuItem()
        Me.vp23 = New System.Windows.Forms.MenuItem()
        Me.vp24 = New System.Windows.Forms.MenuItem()
        Me.vp25 = New System.Windows.Forms.MenuItem()
        Me.vp26 = New System.Windows.Forms.MenuItem()
        Me.vp27 = New System.Windows.Forms.MenuItem()
        Me.vp28 = New System.Windows.Forms.MenuItem()
        Me.sep1 = New System.Windows.Forms.MenuItem()
        Me.ClearPort = New System.Windows.Forms.MenuItem()
        Me.DropSts = New System.Windows.Forms.MenuItem()
        Me.Sts1 = New System.Windows.Forms.MenuItem()
        Me.Sts2 = New System.Windows.Forms.MenuItem()
        Me.Sts3 = New System.Windows.Forms.MenuItem()
        Me.Sts4 = New System.Windows.Forms.MenuItem()
        Me.Sts5 = New System.Windows.Forms.MenuItem()
        Me.Sts6 = New System.Windows.Forms.MenuItem()
        Me.Sts7 = New System.Windows.Forms.MenuItem()
        Me.Sts8 = New System.Windows.Forms.MenuItem()
        Me.Sts9 = New System.Windows.Forms.MenuItem()
        Me.Sts10 = New System.Windows.Forms.MenuItem()
        Me.Sts11 = New System.Windows.Forms.MenuItem()
        Me.Sts12 = New System.Windows.Forms.MenuItem()
        Me.HpPort = New System.Windows.Forms.MenuItem()
        Me.HpX = New System.Windows.Forms.MenuItem()
        Me.HpA = New System.Windows.Forms.MenuItem()
        Me.HpB = New System.Windows.Forms.MenuItem()
        Me.HpC = New System.Windows.Forms.MenuItem()
        Me.HpD = New System.Windows.Forms.MenuItem()
        Me.HpE = New System.Windows.Forms.MenuItem()
        Me.HpF = New System.Windows.Forms.MenuItem()
        Me.sep2 = New System.Windows.Forms.MenuItem()
        Me.ClearTable = New System.Windows.Forms.MenuItem()
        Me.cmSPE = New System.Windows.Forms.ContextMenu()
        Me.spe1 = New System.Windows.Forms.MenuItem()
        Me.spe2 = New System.Windows.Forms.MenuItem()
        Me.spe3 = New System.Windows.Forms.MenuItem()
        Me.spe4 = New System.Windows.Forms.MenuItem()
        Me.spe5 = New System.Windows.Forms.MenuItem()
        Me.spe6 = New System.Windows.Forms.MenuItem()
        Me.spe7 = New System.Windows.Forms.MenuItem()
        Me.spe8 = New System.Windows.Forms.MenuItem()
        Me.spe9 = New System.Windows.Forms.MenuItem()
        Me.spe10 = New System.Windows.Forms.MenuItem()
        Me.spe11 = New System.Windows.Forms.MenuItem()
        Me.spe12 = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.SpeClear = New System.Windows.Forms.MenuItem()
        Me.cmSlot = New System.Windows.Forms.ContextMenu()
        Me.slot1 = New System.Windows.Forms.MenuItem()
        Me.slot2 = New System.Windows.Forms.MenuItem()
        Me.slot3 = New System.Windows.Forms.MenuItem()
        Me.slot4 = New System.Windows.Forms.MenuItem()
        Me.slot5 = New System.Windows.Forms.MenuItem()
        Me.slot6 = New System.Windows.Forms.MenuItem()
        Me.slot7 = New System.Windows.Forms.MenuItem()
        Me.slot8 = New System.Windows.Forms.MenuItem()
        Me.slot9 = New System.Windows.Forms.MenuItem()
        Me.slot10 = New System.Windows.Forms.MenuItem()
        Me.slot11 = New System.Windows.Forms.MenuItem()
        Me.slot12 = New System.Windows.Forms.MenuItem()
        Me.slotClear = New System.Windows.Forms.MenuItem()
        Me.slotportclear = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.slotvt = New System.Windows.Forms.MenuItem()
        Me.cbwB = New System.Windows.Forms.ComboBox()
        Me.cbwA = New System.Windows.Forms.ComboBox()
        Me.cbwC = New System.Windows.Forms.ComboBox()
        Me.cbwD = New System.Windows.Forms.ComboBox()
        Me.cbwE = New System.Windows.Forms.ComboBox()
        Me.cbwF = New System.Windows.Forms.ComboBox()
        Me.pnlTsi.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTsi
        '
        Me.pnlTsi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlTsi.BackColor = System.Drawing.SystemColors.Control
        Me.pnlTsi.Controls.Add(Me.BulkF)
        Me.pnlTsi.Controls.Add(Me.BulkE)
        Me.pnlTsi.Controls.Add(Me.BulkD)
        Me.pnlTsi.Controls.Add(Me.BulkC)
        Me.pnlTsi.Controls.Add(Me.BulkB)
        Me.pnlTsi.Controls.Add(Me.BulkA)
        Me.pnlTsi.Controls.Add(Me.cbwF28)
        Me.pnlTsi.Controls.Add(Me.cbwF27)
        Me.pnlTsi.Controls.Add(Me.cbwF26)
        Me.pnlTsi.Controls.Add(Me.cbwF23)
        Me.pnlTsi.Controls.Add(Me.cbwF24)
        Me.pnlTsi.Controls.Add(Me.cbwF25)
        Me.pnlTsi.Controls.Add(Me.cbwF22)
        Me.pnlTsi.Controls.Add(Me.cbwF21)
        Me.pnlTsi.Controls.Add(Me.cbwF18)
        Me.pnlTsi.Controls.Add(Me.cbwF19)
        Me.pnlTsi.Controls.Add(Me.cbwF20)
        Me.pnlTsi.Controls.Add(Me.cbwF17)
        Me.pnlTsi.Controls.Add(Me.cbwF16)
        Me.pnlTsi.Controls.Add(Me.cbwF13)
        Me.pnlTsi.Controls.Add(Me.cbwF14)
        Me.pnlTsi.Controls.Add(Me.cbwF15)
        Me.pnlTsi.Controls.Add(Me.cbwF12)
        Me.pnlTsi.Controls.Add(Me.cbwF11)
        Me.pnlTsi.Controls.Add(Me.cbwF8)
        Me.pnlTsi.Controls.Add(Me.cbwF9)
        Me.pnlTsi.Controls.Add(Me.cbwF10)
        Me.pnlTsi.Controls.Add(Me.cbwF7)
        Me.pnlTsi.Controls.Add(Me.cbwF6)
        Me.pnlTsi.Controls.Add(Me.cbwF3)
        Me.pnlTsi.Controls.Add(Me.cbwF4)
        Me.pnlTsi.Controls.Add(Me.cbwF5)
        Me.pnlTsi.Controls.Add(Me.cbwF2)
        Me.pnlTsi.Controls.Add(Me.cbwF1)
        Me.pnlTsi.Controls.Add(Me.cbwE28)
        Me.pnlTsi.Controls.Add(Me.cbwE27)
        Me.pnlTsi.Controls.Add(Me.cbwE26)
        Me.pnlTsi.Controls.Add(Me.cbwE23)
        Me.pnlTsi.Controls.Add(Me.cbwE24)
        Me.pnlTsi.Controls.Add(Me.cbwE25)
        Me.pnlTsi.Controls.Add(Me.cbwE22)
        Me.pnlTsi.Controls.Add(Me.cbwE21)
        Me.pnlTsi.Controls.Add(Me.cbwE18)
        Me.pnlTsi.Controls.Add(Me.cbwE19)
        Me.pnlTsi.Controls.Add(Me.cbwE20)
        Me.pnlTsi.Controls.Add(Me.cbwE17)
        Me.pnlTsi.Controls.Add(Me.cbwE16)
        Me.pnlTsi.Controls.Add(Me.cbwE13)
        Me.pnlTsi.Controls.Add(Me.cbwE14)
        Me.pnlTsi.Controls.Add(Me.cbwE15)
        Me.pnlTsi.Controls.Add(Me.cbwE12)
        Me.pnlTsi.Controls.Add(Me.cbwE11)
        Me.pnlTsi.Controls.Add(Me.cbwE8)
        Me.pnlTsi.Controls.Add(Me.cbwE9)
        Me.pnlTsi.Controls.Add(Me.cbwE10)
        Me.pnlTsi.Controls.Add(Me.cbwE7)
        Me.pnlTsi.Controls.Add(Me.cbwE6)
        Me.pnlTsi.Controls.Add(Me.cbwE3)
        Me.pnlTsi.Controls.Add(Me.cbwE4)
        Me.pnlTsi.Controls.Add(Me.cbwE5)
        Me.pnlTsi.Controls.Add(Me.cbwE2)
        Me.pnlTsi.Controls.Add(Me.cbwE1)
        Me.pnlTsi.Controls.Add(Me.cbwD28)
        Me.pnlTsi.Controls.Add(Me.cbwD27)
        Me.pnlTsi.Controls.Add(Me.cbwD26)
        Me.pnlTsi.Controls.Add(Me.cbwD23)
        Me.pnlTsi.Controls.Add(Me.cbwD24)
        Me.pnlTsi.Controls.Add(Me.cbwD25)
        Me.pnlTsi.Controls.Add(Me.cbwD22)
        Me.pnlTsi.Controls.Add(Me.cbwD21)
        Me.pnlTsi.Controls.Add(Me.cbwD18)
        Me.pnlTsi.Controls.Add(Me.cbwD19)
        Me.pnlTsi.Controls.Add(Me.cbwD20)
        Me.pnlTsi.Controls.Add(Me.cbwD17)
        Me.pnlTsi.Controls.Add(Me.cbwD16)
        Me.pnlTsi.Controls.Add(Me.cbwD13)
        Me.pnlTsi.Controls.Add(Me.cbwD14)
        Me.pnlTsi.Controls.Add(Me.cbwD15)
        Me.pnlTsi.Controls.Add(Me.cbwD12)
        Me.pnlTsi.Controls.Add(Me.cbwD11)
        Me.pnlTsi.Controls.Add(Me.cbwD8)
        Me.pnlTsi.Controls.Add(Me.cbwD9)
        Me.pnlTsi.Controls.Add(Me.cbwD10)
        Me.pnlTsi.Controls.Add(Me.cbwD7)
        Me.pnlTsi.Controls.Add(Me.cbwD6)
        Me.pnlTsi.Controls.Add(Me.cbwD3)
        Me.pnlTsi.Controls.Add(Me.cbwD4)
        Me.pnlTsi.Controls.Add(Me.cbwD5)
        Me.pnlTsi.Controls.Add(Me.cbwD2)
        Me.pnlTsi.Controls.Add(Me.cbwD1)
        Me.pnlTsi.Controls.Add(Me.cbwC28)
        Me.pnlTsi.Controls.Add(Me.cbwC27)
        Me.pnlTsi.Controls.Add(Me.cbwC26)
        Me.pnlTsi.Controls.Add(Me.cbwC23)
        Me.pnlTsi.Controls.Add(Me.cbwC24)
        Me.pnlTsi.Controls.Add(Me.cbwC25)
        Me.pnlTsi.Controls.Add(Me.cbwC22)
        Me.pnlTsi.Controls.Add(Me.cbwC21)
        Me.pnlTsi.Controls.Add(Me.cbwC18)
        Me.pnlTsi.Controls.Add(Me.cbwC19)
        Me.pnlTsi.Controls.Add(Me.cbwC20)
        Me.pnlTsi.Controls.Add(Me.cbwC17)
        Me.pnlTsi.Controls.Add(Me.cbwC16)
        Me.pnlTsi.Controls.Add(Me.cbwC13)
        Me.pnlTsi.Controls.Add(Me.cbwC14)
        Me.pnlTsi.Controls.Add(Me.cbwC15)
        Me.pnlTsi.Controls.Add(Me.cbwC12)
        Me.pnlTsi.Controls.Add(Me.cbwC11)
        Me.pnlTsi.Controls.Add(Me.cbwC8)
        Me.pnlTsi.Controls.Add(Me.cbwC9)
        Me.pnlTsi.Controls.Add(Me.cbwC10)
        Me.pnlTsi.Controls.Add(Me.cbwC7)
        Me.pnlTsi.Controls.Add(Me.cbwC6)
        Me.pnlTsi.Controls.Add(Me.cbwC3)
        Me.pnlTsi.Controls.Add(Me.cbwC4)
        Me.pnlTsi.Controls.Add(Me.cbwC5)
        Me.pnlTsi.Controls.Add(Me.cbwC2)
        Me.pnlTsi.Controls.Add(Me.cbwC1)
        Me.pnlTsi.Controls.Add(Me.cbwB28)
        Me.pnlTsi.Controls.Add(Me.cbwB27)
        Me.pnlTsi.Controls.Add(Me.cbwB26)
        Me.pnlTsi.Controls.Add(Me.cbwB23)
        Me.pnlTsi.Controls.Add(Me.cbwB24)
        Me.pnlTsi.Controls.Add(Me.cbwB25)
        Me.pnlTsi.Controls.Add(Me.cbwB22)
        Me.pnlTsi.Controls.Add(Me.cbwB21)
        Me.pnlTsi.Controls.Add(Me.cbwB18)
        Me.pnlTsi.Controls.Add(Me.cbwB19)
        Me.pnlTsi.Controls.Add(Me.cbwB20)
        Me.pnlTsi.Controls.Add(Me.cbwB17)
        Me.pnlTsi.Controls.Add(Me.cbwB16)
        Me.pnlTsi.Controls.Add(Me.cbwB13)
        Me.pnlTsi.Controls.Add(Me.cbwB14)
        Me.pnlTsi.Controls.Add(Me.cbwB15)
        Me.pnlTsi.Controls.Add(Me.cbwB12)
        Me.pnlTsi.Controls.Add(Me.cbwB11)
        Me.pnlTsi.Controls.Add(Me.cbwB8)
        Me.pnlTsi.Controls.Add(Me.cbwB9)
        Me.pnlTsi.Controls.Add(Me.cbwB10)
        Me.pnlTsi.Controls.Add(Me.cbwB7)
        Me.pnlTsi.Controls.Add(Me.cbwB6)
        Me.pnlTsi.Controls.Add(Me.cbwB3)
        Me.pnlTsi.Controls.Add(Me.cbwB4)
        Me.pnlTsi.Controls.Add(Me.cbwB5)
        Me.pnlTsi.Controls.Add(Me.cbwB2)
        Me.pnlTsi.Controls.Add(Me.cbwB1)
        Me.pnlTsi.Controls.Add(Me.cbwA28)
        Me.pnlTsi.Controls.Add(Me.cbwA27)
        Me.pnlTsi.Controls.Add(Me.cbwA26)
        Me.pnlTsi.Controls.Add(Me.cbwA23)
        Me.pnlTsi.Controls.Add(Me.cbwA24)
        Me.pnlTsi.Controls.Add(Me.cbwA25)
        Me.pnlTsi.Controls.Add(Me.cbwA22)
        Me.pnlTsi.Controls.Add(Me.cbwA21)
        Me.pnlTsi.Controls.Add(Me.cbwA18)
        Me.pnlTsi.Controls.Add(Me.cbwA19)
        Me.pnlTsi.Controls.Add(Me.cbwA20)
        Me.pnlTsi.Controls.Add(Me.cbwA17)
        Me.pnlTsi.Controls.Add(Me.cbwA16)
        Me.pnlTsi.Controls.Add(Me.cbwA13)
        Me.pnlTsi.Controls.Add(Me.cbwA14)
        Me.pnlTsi.Controls.Add(Me.cbwA15)
        Me.pnlTsi.Controls.Add(Me.cbwA12)
        Me.pnlTsi.Controls.Add(Me.cbwA11)
        Me.pnlTsi.Controls.Add(Me.cbwA8)
        Me.pnlTsi.Controls.Add(Me.cbwA9)
        Me.pnlTsi.Controls.Add(Me.cbwA10)
        Me.pnlTsi.Controls.Add(Me.cbwA7)
        Me.pnlTsi.Controls.Add(Me.cbwA6)
        Me.pnlTsi.Controls.Add(Me.cbwA3)
        Me.pnlTsi.Controls.Add(Me.cbwA4)
        Me.pnlTsi.Controls.Add(Me.cbwA5)
        Me.pnlTsi.Controls.Add(Me.cbwA2)
        Me.pnlTsi.Controls.Add(Me.cbwA1)
        Me.pnlTsi.Controls.Add(Me.PortX28)
        Me.pnlTsi.Controls.Add(Me.PortX27)
        Me.pnlTsi.Controls.Add(Me.PortX26)
        Me.pnlTsi.Controls.Add(Me.PortX23)
        Me.pnlTsi.Controls.Add(Me.PortX24)
        Me.pnlTsi.Controls.Add(Me.PortX25)
        Me.pnlTsi.Controls.Add(Me.PortX22)
        Me.pnlTsi.Controls.Add(Me.PortX21)
        Me.pnlTsi.Controls.Add(Me.PortX18)
        Me.pnlTsi.Controls.Add(Me.PortX19)
        Me.pnlTsi.Controls.Add(Me.PortX20)
        Me.pnlTsi.Controls.Add(Me.PortX17)
        Me.pnlTsi.Controls.Add(Me.PortX16)
        Me.pnlTsi.Controls.Add(Me.PortX13)
        Me.pnlTsi.Controls.Add(Me.PortX14)
        Me.pnlTsi.Controls.Add(Me.PortX15)
        Me.pnlTsi.Controls.Add(Me.PortX12)
        Me.pnlTsi.Controls.Add(Me.PortX11)
        Me.pnlTsi.Controls.Add(Me.PortX8)
        Me.pnlTsi.Controls.Add(Me.PortX9)
        Me.pnlTsi.Controls.Add(Me.PortX10)
        Me.pnlTsi.Controls.Add(Me.PortX7)
        Me.pnlTsi.Controls.Add(Me.PortX6)
        Me.pnlTsi.Controls.Add(Me.PortX3)
        Me.pnlTsi.Controls.Add(Me.PortX4)
        Me.pnlTsi.Controls.Add(Me.PortX5)
        Me.pnlTsi.Controls.Add(Me.PortX2)
        Me.pnlTsi.Controls.Add(Me.PortX1)
        Me.pnlTsi.Location = New System.Drawing.Point(1, 21)
        Me.pnlTsi.Name = "pnlTsi"
        Me.pnlTsi.Size = New System.Drawing.Size(491, 311)
        Me.pnlTsi.TabIndex = 0
        '
        'BulkF
        '
        Me.BulkF.BackColor = System.Drawing.Color.Silver
        Me.BulkF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BulkF.Location = New System.Drawing.Point(418, 310)
        Me.BulkF.Name = "BulkF"
        Me.BulkF.Size = New System.Drawing.Size(72, 309)
        Me.BulkF.TabIndex = 201
        Me.BulkF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BulkE
        '
        Me.BulkE.BackColor = System.Drawing.Color.Silver
        Me.BulkE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BulkE.Location = New System.Drawing.Point(346, 310)
        Me.BulkE.Name = "BulkE"
        Me.BulkE.Size = New System.Drawing.Size(72, 309)
        Me.BulkE.TabIndex = 200
        Me.BulkE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BulkD
        '
        Me.BulkD.BackColor = System.Drawing.Color.Silver
        Me.BulkD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BulkD.Location = New System.Drawing.Point(274, 310)
        Me.BulkD.Name = "BulkD"
        Me.BulkD.Size = New System.Drawing.Size(72, 309)
        Me.BulkD.TabIndex = 199
        Me.BulkD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BulkC
        '
        Me.BulkC.BackColor = System.Drawing.Color.Silver
        Me.BulkC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BulkC.Location = New System.Drawing.Point(202, 310)
        Me.BulkC.Name = "BulkC"
        Me.BulkC.Size = New System.Drawing.Size(72, 309)
        Me.BulkC.TabIndex = 198
        Me.BulkC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BulkB
        '
        Me.BulkB.BackColor = System.Drawing.Color.Silver
        Me.BulkB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BulkB.Location = New System.Drawing.Point(130, 310)
        Me.BulkB.Name = "BulkB"
        Me.BulkB.Size = New System.Drawing.Size(72, 309)
        Me.BulkB.TabIndex = 197
        Me.BulkB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BulkA
        '
        Me.BulkA.BackColor = System.Drawing.Color.Silver
        Me.BulkA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BulkA.Location = New System.Drawing.Point(58, 310)
        Me.BulkA.Name = "BulkA"
        Me.BulkA.Size = New System.Drawing.Size(72, 309)
        Me.BulkA.TabIndex = 196
        Me.BulkA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF28
        '
        Me.cbwF28.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF28.Location = New System.Drawing.Point(418, 298)
        Me.cbwF28.Name = "cbwF28"
        Me.cbwF28.Size = New System.Drawing.Size(72, 12)
        Me.cbwF28.TabIndex = 195
        Me.cbwF28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF27
        '
        Me.cbwF27.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF27.Location = New System.Drawing.Point(418, 287)
        Me.cbwF27.Name = "cbwF27"
        Me.cbwF27.Size = New System.Drawing.Size(72, 12)
        Me.cbwF27.TabIndex = 194
        Me.cbwF27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF26
        '
        Me.cbwF26.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF26.Location = New System.Drawing.Point(418, 276)
        Me.cbwF26.Name = "cbwF26"
        Me.cbwF26.Size = New System.Drawing.Size(72, 12)
        Me.cbwF26.TabIndex = 193
        Me.cbwF26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF23
        '
        Me.cbwF23.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF23.Location = New System.Drawing.Point(418, 243)
        Me.cbwF23.Name = "cbwF23"
        Me.cbwF23.Size = New System.Drawing.Size(72, 12)
        Me.cbwF23.TabIndex = 190
        Me.cbwF23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF24
        '
        Me.cbwF24.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF24.Location = New System.Drawing.Point(418, 254)
        Me.cbwF24.Name = "cbwF24"
        Me.cbwF24.Size = New System.Drawing.Size(72, 12)
        Me.cbwF24.TabIndex = 191
        Me.cbwF24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF25
        '
        Me.cbwF25.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF25.Location = New System.Drawing.Point(418, 265)
        Me.cbwF25.Name = "cbwF25"
        Me.cbwF25.Size = New System.Drawing.Size(72, 12)
        Me.cbwF25.TabIndex = 192
        Me.cbwF25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF22
        '
        Me.cbwF22.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF22.Location = New System.Drawing.Point(418, 232)
        Me.cbwF22.Name = "cbwF22"
        Me.cbwF22.Size = New System.Drawing.Size(72, 12)
        Me.cbwF22.TabIndex = 189
        Me.cbwF22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF21
        '
        Me.cbwF21.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF21.Location = New System.Drawing.Point(418, 221)
        Me.cbwF21.Name = "cbwF21"
        Me.cbwF21.Size = New System.Drawing.Size(72, 12)
        Me.cbwF21.TabIndex = 188
        Me.cbwF21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF18
        '
        Me.cbwF18.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF18.Location = New System.Drawing.Point(418, 188)
        Me.cbwF18.Name = "cbwF18"
        Me.cbwF18.Size = New System.Drawing.Size(72, 12)
        Me.cbwF18.TabIndex = 185
        Me.cbwF18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF19
        '
        Me.cbwF19.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF19.Location = New System.Drawing.Point(418, 199)
        Me.cbwF19.Name = "cbwF19"
        Me.cbwF19.Size = New System.Drawing.Size(72, 12)
        Me.cbwF19.TabIndex = 186
        Me.cbwF19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF20
        '
        Me.cbwF20.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF20.Location = New System.Drawing.Point(418, 210)
        Me.cbwF20.Name = "cbwF20"
        Me.cbwF20.Size = New System.Drawing.Size(72, 12)
        Me.cbwF20.TabIndex = 187
        Me.cbwF20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF17
        '
        Me.cbwF17.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF17.Location = New System.Drawing.Point(418, 177)
        Me.cbwF17.Name = "cbwF17"
        Me.cbwF17.Size = New System.Drawing.Size(72, 12)
        Me.cbwF17.TabIndex = 184
        Me.cbwF17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF16
        '
        Me.cbwF16.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF16.Location = New System.Drawing.Point(418, 166)
        Me.cbwF16.Name = "cbwF16"
        Me.cbwF16.Size = New System.Drawing.Size(72, 12)
        Me.cbwF16.TabIndex = 183
        Me.cbwF16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF13
        '
        Me.cbwF13.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF13.Location = New System.Drawing.Point(418, 133)
        Me.cbwF13.Name = "cbwF13"
        Me.cbwF13.Size = New System.Drawing.Size(72, 12)
        Me.cbwF13.TabIndex = 180
        Me.cbwF13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF14
        '
        Me.cbwF14.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF14.Location = New System.Drawing.Point(418, 144)
        Me.cbwF14.Name = "cbwF14"
        Me.cbwF14.Size = New System.Drawing.Size(72, 12)
        Me.cbwF14.TabIndex = 181
        Me.cbwF14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF15
        '
        Me.cbwF15.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF15.Location = New System.Drawing.Point(418, 155)
        Me.cbwF15.Name = "cbwF15"
        Me.cbwF15.Size = New System.Drawing.Size(72, 12)
        Me.cbwF15.TabIndex = 182
        Me.cbwF15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF12
        '
        Me.cbwF12.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF12.Location = New System.Drawing.Point(418, 122)
        Me.cbwF12.Name = "cbwF12"
        Me.cbwF12.Size = New System.Drawing.Size(72, 12)
        Me.cbwF12.TabIndex = 179
        Me.cbwF12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF11
        '
        Me.cbwF11.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF11.Location = New System.Drawing.Point(418, 111)
        Me.cbwF11.Name = "cbwF11"
        Me.cbwF11.Size = New System.Drawing.Size(72, 12)
        Me.cbwF11.TabIndex = 178
        Me.cbwF11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF8
        '
        Me.cbwF8.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF8.Location = New System.Drawing.Point(418, 78)
        Me.cbwF8.Name = "cbwF8"
        Me.cbwF8.Size = New System.Drawing.Size(72, 12)
        Me.cbwF8.TabIndex = 175
        Me.cbwF8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF9
        '
        Me.cbwF9.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF9.Location = New System.Drawing.Point(418, 89)
        Me.cbwF9.Name = "cbwF9"
        Me.cbwF9.Size = New System.Drawing.Size(72, 12)
        Me.cbwF9.TabIndex = 176
        Me.cbwF9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF10
        '
        Me.cbwF10.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF10.Location = New System.Drawing.Point(418, 100)
        Me.cbwF10.Name = "cbwF10"
        Me.cbwF10.Size = New System.Drawing.Size(72, 12)
        Me.cbwF10.TabIndex = 177
        Me.cbwF10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF7
        '
        Me.cbwF7.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF7.Location = New System.Drawing.Point(418, 67)
        Me.cbwF7.Name = "cbwF7"
        Me.cbwF7.Size = New System.Drawing.Size(72, 12)
        Me.cbwF7.TabIndex = 174
        Me.cbwF7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF6
        '
        Me.cbwF6.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF6.Location = New System.Drawing.Point(418, 56)
        Me.cbwF6.Name = "cbwF6"
        Me.cbwF6.Size = New System.Drawing.Size(72, 12)
        Me.cbwF6.TabIndex = 173
        Me.cbwF6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF3
        '
        Me.cbwF3.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF3.Location = New System.Drawing.Point(418, 23)
        Me.cbwF3.Name = "cbwF3"
        Me.cbwF3.Size = New System.Drawing.Size(72, 12)
        Me.cbwF3.TabIndex = 170
        Me.cbwF3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF4
        '
        Me.cbwF4.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF4.Location = New System.Drawing.Point(418, 34)
        Me.cbwF4.Name = "cbwF4"
        Me.cbwF4.Size = New System.Drawing.Size(72, 12)
        Me.cbwF4.TabIndex = 171
        Me.cbwF4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF5
        '
        Me.cbwF5.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF5.Location = New System.Drawing.Point(418, 45)
        Me.cbwF5.Name = "cbwF5"
        Me.cbwF5.Size = New System.Drawing.Size(72, 12)
        Me.cbwF5.TabIndex = 172
        Me.cbwF5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF2
        '
        Me.cbwF2.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF2.Location = New System.Drawing.Point(418, 12)
        Me.cbwF2.Name = "cbwF2"
        Me.cbwF2.Size = New System.Drawing.Size(72, 12)
        Me.cbwF2.TabIndex = 169
        Me.cbwF2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwF1
        '
        Me.cbwF1.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwF1.Location = New System.Drawing.Point(418, 1)
        Me.cbwF1.Name = "cbwF1"
        Me.cbwF1.Size = New System.Drawing.Size(72, 12)
        Me.cbwF1.TabIndex = 168
        Me.cbwF1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE28
        '
        Me.cbwE28.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE28.Location = New System.Drawing.Point(346, 298)
        Me.cbwE28.Name = "cbwE28"
        Me.cbwE28.Size = New System.Drawing.Size(72, 12)
        Me.cbwE28.TabIndex = 167
        Me.cbwE28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE27
        '
        Me.cbwE27.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE27.Location = New System.Drawing.Point(346, 287)
        Me.cbwE27.Name = "cbwE27"
        Me.cbwE27.Size = New System.Drawing.Size(72, 12)
        Me.cbwE27.TabIndex = 166
        Me.cbwE27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE26
        '
        Me.cbwE26.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE26.Location = New System.Drawing.Point(346, 276)
        Me.cbwE26.Name = "cbwE26"
        Me.cbwE26.Size = New System.Drawing.Size(72, 12)
        Me.cbwE26.TabIndex = 165
        Me.cbwE26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE23
        '
        Me.cbwE23.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE23.Location = New System.Drawing.Point(346, 243)
        Me.cbwE23.Name = "cbwE23"
        Me.cbwE23.Size = New System.Drawing.Size(72, 12)
        Me.cbwE23.TabIndex = 162
        Me.cbwE23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE24
        '
        Me.cbwE24.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE24.Location = New System.Drawing.Point(346, 254)
        Me.cbwE24.Name = "cbwE24"
        Me.cbwE24.Size = New System.Drawing.Size(72, 12)
        Me.cbwE24.TabIndex = 163
        Me.cbwE24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE25
        '
        Me.cbwE25.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE25.Location = New System.Drawing.Point(346, 265)
        Me.cbwE25.Name = "cbwE25"
        Me.cbwE25.Size = New System.Drawing.Size(72, 12)
        Me.cbwE25.TabIndex = 164
        Me.cbwE25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE22
        '
        Me.cbwE22.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE22.Location = New System.Drawing.Point(346, 232)
        Me.cbwE22.Name = "cbwE22"
        Me.cbwE22.Size = New System.Drawing.Size(72, 12)
        Me.cbwE22.TabIndex = 161
        Me.cbwE22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE21
        '
        Me.cbwE21.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE21.Location = New System.Drawing.Point(346, 221)
        Me.cbwE21.Name = "cbwE21"
        Me.cbwE21.Size = New System.Drawing.Size(72, 12)
        Me.cbwE21.TabIndex = 160
        Me.cbwE21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE18
        '
        Me.cbwE18.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE18.Location = New System.Drawing.Point(346, 188)
        Me.cbwE18.Name = "cbwE18"
        Me.cbwE18.Size = New System.Drawing.Size(72, 12)
        Me.cbwE18.TabIndex = 157
        Me.cbwE18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE19
        '
        Me.cbwE19.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE19.Location = New System.Drawing.Point(346, 199)
        Me.cbwE19.Name = "cbwE19"
        Me.cbwE19.Size = New System.Drawing.Size(72, 12)
        Me.cbwE19.TabIndex = 158
        Me.cbwE19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE20
        '
        Me.cbwE20.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE20.Location = New System.Drawing.Point(346, 210)
        Me.cbwE20.Name = "cbwE20"
        Me.cbwE20.Size = New System.Drawing.Size(72, 12)
        Me.cbwE20.TabIndex = 159
        Me.cbwE20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE17
        '
        Me.cbwE17.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE17.Location = New System.Drawing.Point(346, 177)
        Me.cbwE17.Name = "cbwE17"
        Me.cbwE17.Size = New System.Drawing.Size(72, 12)
        Me.cbwE17.TabIndex = 156
        Me.cbwE17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE16
        '
        Me.cbwE16.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE16.Location = New System.Drawing.Point(346, 166)
        Me.cbwE16.Name = "cbwE16"
        Me.cbwE16.Size = New System.Drawing.Size(72, 12)
        Me.cbwE16.TabIndex = 155
        Me.cbwE16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE13
        '
        Me.cbwE13.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE13.Location = New System.Drawing.Point(346, 133)
        Me.cbwE13.Name = "cbwE13"
        Me.cbwE13.Size = New System.Drawing.Size(72, 12)
        Me.cbwE13.TabIndex = 152
        Me.cbwE13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE14
        '
        Me.cbwE14.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE14.Location = New System.Drawing.Point(346, 144)
        Me.cbwE14.Name = "cbwE14"
        Me.cbwE14.Size = New System.Drawing.Size(72, 12)
        Me.cbwE14.TabIndex = 153
        Me.cbwE14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE15
        '
        Me.cbwE15.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE15.Location = New System.Drawing.Point(346, 155)
        Me.cbwE15.Name = "cbwE15"
        Me.cbwE15.Size = New System.Drawing.Size(72, 12)
        Me.cbwE15.TabIndex = 154
        Me.cbwE15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE12
        '
        Me.cbwE12.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE12.Location = New System.Drawing.Point(346, 122)
        Me.cbwE12.Name = "cbwE12"
        Me.cbwE12.Size = New System.Drawing.Size(72, 12)
        Me.cbwE12.TabIndex = 151
        Me.cbwE12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE11
        '
        Me.cbwE11.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE11.Location = New System.Drawing.Point(346, 111)
        Me.cbwE11.Name = "cbwE11"
        Me.cbwE11.Size = New System.Drawing.Size(72, 12)
        Me.cbwE11.TabIndex = 150
        Me.cbwE11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE8
        '
        Me.cbwE8.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE8.Location = New System.Drawing.Point(346, 78)
        Me.cbwE8.Name = "cbwE8"
        Me.cbwE8.Size = New System.Drawing.Size(72, 12)
        Me.cbwE8.TabIndex = 147
        Me.cbwE8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE9
        '
        Me.cbwE9.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE9.Location = New System.Drawing.Point(346, 89)
        Me.cbwE9.Name = "cbwE9"
        Me.cbwE9.Size = New System.Drawing.Size(72, 12)
        Me.cbwE9.TabIndex = 148
        Me.cbwE9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE10
        '
        Me.cbwE10.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE10.Location = New System.Drawing.Point(346, 100)
        Me.cbwE10.Name = "cbwE10"
        Me.cbwE10.Size = New System.Drawing.Size(72, 12)
        Me.cbwE10.TabIndex = 149
        Me.cbwE10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE7
        '
        Me.cbwE7.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE7.Location = New System.Drawing.Point(346, 67)
        Me.cbwE7.Name = "cbwE7"
        Me.cbwE7.Size = New System.Drawing.Size(72, 12)
        Me.cbwE7.TabIndex = 146
        Me.cbwE7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE6
        '
        Me.cbwE6.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE6.Location = New System.Drawing.Point(346, 56)
        Me.cbwE6.Name = "cbwE6"
        Me.cbwE6.Size = New System.Drawing.Size(72, 12)
        Me.cbwE6.TabIndex = 145
        Me.cbwE6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE3
        '
        Me.cbwE3.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE3.Location = New System.Drawing.Point(346, 23)
        Me.cbwE3.Name = "cbwE3"
        Me.cbwE3.Size = New System.Drawing.Size(72, 12)
        Me.cbwE3.TabIndex = 142
        Me.cbwE3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE4
        '
        Me.cbwE4.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE4.Location = New System.Drawing.Point(346, 34)
        Me.cbwE4.Name = "cbwE4"
        Me.cbwE4.Size = New System.Drawing.Size(72, 12)
        Me.cbwE4.TabIndex = 143
        Me.cbwE4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE5
        '
        Me.cbwE5.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE5.Location = New System.Drawing.Point(346, 45)
        Me.cbwE5.Name = "cbwE5"
        Me.cbwE5.Size = New System.Drawing.Size(72, 12)
        Me.cbwE5.TabIndex = 144
        Me.cbwE5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE2
        '
        Me.cbwE2.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE2.Location = New System.Drawing.Point(346, 12)
        Me.cbwE2.Name = "cbwE2"
        Me.cbwE2.Size = New System.Drawing.Size(72, 12)
        Me.cbwE2.TabIndex = 141
        Me.cbwE2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwE1
        '
        Me.cbwE1.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwE1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwE1.Location = New System.Drawing.Point(346, 1)
        Me.cbwE1.Name = "cbwE1"
        Me.cbwE1.Size = New System.Drawing.Size(72, 12)
        Me.cbwE1.TabIndex = 140
        Me.cbwE1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD28
        '
        Me.cbwD28.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD28.Location = New System.Drawing.Point(274, 298)
        Me.cbwD28.Name = "cbwD28"
        Me.cbwD28.Size = New System.Drawing.Size(72, 12)
        Me.cbwD28.TabIndex = 139
        Me.cbwD28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD27
        '
        Me.cbwD27.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD27.Location = New System.Drawing.Point(274, 287)
        Me.cbwD27.Name = "cbwD27"
        Me.cbwD27.Size = New System.Drawing.Size(72, 12)
        Me.cbwD27.TabIndex = 138
        Me.cbwD27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD26
        '
        Me.cbwD26.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD26.Location = New System.Drawing.Point(274, 276)
        Me.cbwD26.Name = "cbwD26"
        Me.cbwD26.Size = New System.Drawing.Size(72, 12)
        Me.cbwD26.TabIndex = 137
        Me.cbwD26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD23
        '
        Me.cbwD23.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD23.Location = New System.Drawing.Point(274, 243)
        Me.cbwD23.Name = "cbwD23"
        Me.cbwD23.Size = New System.Drawing.Size(72, 12)
        Me.cbwD23.TabIndex = 134
        Me.cbwD23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD24
        '
        Me.cbwD24.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD24.Location = New System.Drawing.Point(274, 254)
        Me.cbwD24.Name = "cbwD24"
        Me.cbwD24.Size = New System.Drawing.Size(72, 12)
        Me.cbwD24.TabIndex = 135
        Me.cbwD24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD25
        '
        Me.cbwD25.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD25.Location = New System.Drawing.Point(274, 265)
        Me.cbwD25.Name = "cbwD25"
        Me.cbwD25.Size = New System.Drawing.Size(72, 12)
        Me.cbwD25.TabIndex = 136
        Me.cbwD25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD22
        '
        Me.cbwD22.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD22.Location = New System.Drawing.Point(274, 232)
        Me.cbwD22.Name = "cbwD22"
        Me.cbwD22.Size = New System.Drawing.Size(72, 12)
        Me.cbwD22.TabIndex = 133
        Me.cbwD22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD21
        '
        Me.cbwD21.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD21.Location = New System.Drawing.Point(274, 221)
        Me.cbwD21.Name = "cbwD21"
        Me.cbwD21.Size = New System.Drawing.Size(72, 12)
        Me.cbwD21.TabIndex = 132
        Me.cbwD21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD18
        '
        Me.cbwD18.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD18.Location = New System.Drawing.Point(274, 188)
        Me.cbwD18.Name = "cbwD18"
        Me.cbwD18.Size = New System.Drawing.Size(72, 12)
        Me.cbwD18.TabIndex = 129
        Me.cbwD18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD19
        '
        Me.cbwD19.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD19.Location = New System.Drawing.Point(274, 199)
        Me.cbwD19.Name = "cbwD19"
        Me.cbwD19.Size = New System.Drawing.Size(72, 12)
        Me.cbwD19.TabIndex = 130
        Me.cbwD19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD20
        '
        Me.cbwD20.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD20.Location = New System.Drawing.Point(274, 210)
        Me.cbwD20.Name = "cbwD20"
        Me.cbwD20.Size = New System.Drawing.Size(72, 12)
        Me.cbwD20.TabIndex = 131
        Me.cbwD20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD17
        '
        Me.cbwD17.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD17.Location = New System.Drawing.Point(274, 177)
        Me.cbwD17.Name = "cbwD17"
        Me.cbwD17.Size = New System.Drawing.Size(72, 12)
        Me.cbwD17.TabIndex = 128
        Me.cbwD17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD16
        '
        Me.cbwD16.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD16.Location = New System.Drawing.Point(274, 166)
        Me.cbwD16.Name = "cbwD16"
        Me.cbwD16.Size = New System.Drawing.Size(72, 12)
        Me.cbwD16.TabIndex = 127
        Me.cbwD16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD13
        '
        Me.cbwD13.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD13.Location = New System.Drawing.Point(274, 133)
        Me.cbwD13.Name = "cbwD13"
        Me.cbwD13.Size = New System.Drawing.Size(72, 12)
        Me.cbwD13.TabIndex = 124
        Me.cbwD13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD14
        '
        Me.cbwD14.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD14.Location = New System.Drawing.Point(274, 144)
        Me.cbwD14.Name = "cbwD14"
        Me.cbwD14.Size = New System.Drawing.Size(72, 12)
        Me.cbwD14.TabIndex = 125
        Me.cbwD14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD15
        '
        Me.cbwD15.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD15.Location = New System.Drawing.Point(274, 155)
        Me.cbwD15.Name = "cbwD15"
        Me.cbwD15.Size = New System.Drawing.Size(72, 12)
        Me.cbwD15.TabIndex = 126
        Me.cbwD15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD12
        '
        Me.cbwD12.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD12.Location = New System.Drawing.Point(274, 122)
        Me.cbwD12.Name = "cbwD12"
        Me.cbwD12.Size = New System.Drawing.Size(72, 12)
        Me.cbwD12.TabIndex = 123
        Me.cbwD12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD11
        '
        Me.cbwD11.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD11.Location = New System.Drawing.Point(274, 111)
        Me.cbwD11.Name = "cbwD11"
        Me.cbwD11.Size = New System.Drawing.Size(72, 12)
        Me.cbwD11.TabIndex = 122
        Me.cbwD11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD8
        '
        Me.cbwD8.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD8.Location = New System.Drawing.Point(274, 78)
        Me.cbwD8.Name = "cbwD8"
        Me.cbwD8.Size = New System.Drawing.Size(72, 12)
        Me.cbwD8.TabIndex = 119
        Me.cbwD8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD9
        '
        Me.cbwD9.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD9.Location = New System.Drawing.Point(274, 89)
        Me.cbwD9.Name = "cbwD9"
        Me.cbwD9.Size = New System.Drawing.Size(72, 12)
        Me.cbwD9.TabIndex = 120
        Me.cbwD9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD10
        '
        Me.cbwD10.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD10.Location = New System.Drawing.Point(274, 100)
        Me.cbwD10.Name = "cbwD10"
        Me.cbwD10.Size = New System.Drawing.Size(72, 12)
        Me.cbwD10.TabIndex = 121
        Me.cbwD10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD7
        '
        Me.cbwD7.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD7.Location = New System.Drawing.Point(274, 67)
        Me.cbwD7.Name = "cbwD7"
        Me.cbwD7.Size = New System.Drawing.Size(72, 12)
        Me.cbwD7.TabIndex = 118
        Me.cbwD7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD6
        '
        Me.cbwD6.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD6.Location = New System.Drawing.Point(274, 56)
        Me.cbwD6.Name = "cbwD6"
        Me.cbwD6.Size = New System.Drawing.Size(72, 12)
        Me.cbwD6.TabIndex = 117
        Me.cbwD6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD3
        '
        Me.cbwD3.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD3.Location = New System.Drawing.Point(274, 23)
        Me.cbwD3.Name = "cbwD3"
        Me.cbwD3.Size = New System.Drawing.Size(72, 12)
        Me.cbwD3.TabIndex = 114
        Me.cbwD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD4
        '
        Me.cbwD4.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD4.Location = New System.Drawing.Point(274, 34)
        Me.cbwD4.Name = "cbwD4"
        Me.cbwD4.Size = New System.Drawing.Size(72, 12)
        Me.cbwD4.TabIndex = 115
        Me.cbwD4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD5
        '
        Me.cbwD5.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD5.Location = New System.Drawing.Point(274, 45)
        Me.cbwD5.Name = "cbwD5"
        Me.cbwD5.Size = New System.Drawing.Size(72, 12)
        Me.cbwD5.TabIndex = 116
        Me.cbwD5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD2
        '
        Me.cbwD2.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD2.Location = New System.Drawing.Point(274, 12)
        Me.cbwD2.Name = "cbwD2"
        Me.cbwD2.Size = New System.Drawing.Size(72, 12)
        Me.cbwD2.TabIndex = 113
        Me.cbwD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwD1
        '
        Me.cbwD1.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwD1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwD1.Location = New System.Drawing.Point(274, 1)
        Me.cbwD1.Name = "cbwD1"
        Me.cbwD1.Size = New System.Drawing.Size(72, 12)
        Me.cbwD1.TabIndex = 112
        Me.cbwD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC28
        '
        Me.cbwC28.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC28.Location = New System.Drawing.Point(202, 298)
        Me.cbwC28.Name = "cbwC28"
        Me.cbwC28.Size = New System.Drawing.Size(72, 12)
        Me.cbwC28.TabIndex = 111
        Me.cbwC28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC27
        '
        Me.cbwC27.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC27.Location = New System.Drawing.Point(202, 287)
        Me.cbwC27.Name = "cbwC27"
        Me.cbwC27.Size = New System.Drawing.Size(72, 12)
        Me.cbwC27.TabIndex = 110
        Me.cbwC27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC26
        '
        Me.cbwC26.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC26.Location = New System.Drawing.Point(202, 276)
        Me.cbwC26.Name = "cbwC26"
        Me.cbwC26.Size = New System.Drawing.Size(72, 12)
        Me.cbwC26.TabIndex = 109
        Me.cbwC26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC23
        '
        Me.cbwC23.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC23.Location = New System.Drawing.Point(202, 243)
        Me.cbwC23.Name = "cbwC23"
        Me.cbwC23.Size = New System.Drawing.Size(72, 12)
        Me.cbwC23.TabIndex = 106
        Me.cbwC23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC24
        '
        Me.cbwC24.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC24.Location = New System.Drawing.Point(202, 254)
        Me.cbwC24.Name = "cbwC24"
        Me.cbwC24.Size = New System.Drawing.Size(72, 12)
        Me.cbwC24.TabIndex = 107
        Me.cbwC24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC25
        '
        Me.cbwC25.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC25.Location = New System.Drawing.Point(202, 265)
        Me.cbwC25.Name = "cbwC25"
        Me.cbwC25.Size = New System.Drawing.Size(72, 12)
        Me.cbwC25.TabIndex = 108
        Me.cbwC25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC22
        '
        Me.cbwC22.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC22.Location = New System.Drawing.Point(202, 232)
        Me.cbwC22.Name = "cbwC22"
        Me.cbwC22.Size = New System.Drawing.Size(72, 12)
        Me.cbwC22.TabIndex = 105
        Me.cbwC22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC21
        '
        Me.cbwC21.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC21.Location = New System.Drawing.Point(202, 221)
        Me.cbwC21.Name = "cbwC21"
        Me.cbwC21.Size = New System.Drawing.Size(72, 12)
        Me.cbwC21.TabIndex = 104
        Me.cbwC21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC18
        '
        Me.cbwC18.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC18.Location = New System.Drawing.Point(202, 188)
        Me.cbwC18.Name = "cbwC18"
        Me.cbwC18.Size = New System.Drawing.Size(72, 12)
        Me.cbwC18.TabIndex = 101
        Me.cbwC18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC19
        '
        Me.cbwC19.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC19.Location = New System.Drawing.Point(202, 199)
        Me.cbwC19.Name = "cbwC19"
        Me.cbwC19.Size = New System.Drawing.Size(72, 12)
        Me.cbwC19.TabIndex = 102
        Me.cbwC19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC20
        '
        Me.cbwC20.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC20.Location = New System.Drawing.Point(202, 210)
        Me.cbwC20.Name = "cbwC20"
        Me.cbwC20.Size = New System.Drawing.Size(72, 12)
        Me.cbwC20.TabIndex = 103
        Me.cbwC20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC17
        '
        Me.cbwC17.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC17.Location = New System.Drawing.Point(202, 177)
        Me.cbwC17.Name = "cbwC17"
        Me.cbwC17.Size = New System.Drawing.Size(72, 12)
        Me.cbwC17.TabIndex = 100
        Me.cbwC17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC16
        '
        Me.cbwC16.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC16.Location = New System.Drawing.Point(202, 166)
        Me.cbwC16.Name = "cbwC16"
        Me.cbwC16.Size = New System.Drawing.Size(72, 12)
        Me.cbwC16.TabIndex = 99
        Me.cbwC16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC13
        '
        Me.cbwC13.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC13.Location = New System.Drawing.Point(202, 133)
        Me.cbwC13.Name = "cbwC13"
        Me.cbwC13.Size = New System.Drawing.Size(72, 12)
        Me.cbwC13.TabIndex = 96
        Me.cbwC13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC14
        '
        Me.cbwC14.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC14.Location = New System.Drawing.Point(202, 144)
        Me.cbwC14.Name = "cbwC14"
        Me.cbwC14.Size = New System.Drawing.Size(72, 12)
        Me.cbwC14.TabIndex = 97
        Me.cbwC14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC15
        '
        Me.cbwC15.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC15.Location = New System.Drawing.Point(202, 155)
        Me.cbwC15.Name = "cbwC15"
        Me.cbwC15.Size = New System.Drawing.Size(72, 12)
        Me.cbwC15.TabIndex = 98
        Me.cbwC15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC12
        '
        Me.cbwC12.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC12.Location = New System.Drawing.Point(202, 122)
        Me.cbwC12.Name = "cbwC12"
        Me.cbwC12.Size = New System.Drawing.Size(72, 12)
        Me.cbwC12.TabIndex = 95
        Me.cbwC12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC11
        '
        Me.cbwC11.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC11.Location = New System.Drawing.Point(202, 111)
        Me.cbwC11.Name = "cbwC11"
        Me.cbwC11.Size = New System.Drawing.Size(72, 12)
        Me.cbwC11.TabIndex = 94
        Me.cbwC11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC8
        '
        Me.cbwC8.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC8.Location = New System.Drawing.Point(202, 78)
        Me.cbwC8.Name = "cbwC8"
        Me.cbwC8.Size = New System.Drawing.Size(72, 12)
        Me.cbwC8.TabIndex = 91
        Me.cbwC8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC9
        '
        Me.cbwC9.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC9.Location = New System.Drawing.Point(202, 89)
        Me.cbwC9.Name = "cbwC9"
        Me.cbwC9.Size = New System.Drawing.Size(72, 12)
        Me.cbwC9.TabIndex = 92
        Me.cbwC9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC10
        '
        Me.cbwC10.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC10.Location = New System.Drawing.Point(202, 100)
        Me.cbwC10.Name = "cbwC10"
        Me.cbwC10.Size = New System.Drawing.Size(72, 12)
        Me.cbwC10.TabIndex = 93
        Me.cbwC10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC7
        '
        Me.cbwC7.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC7.Location = New System.Drawing.Point(202, 67)
        Me.cbwC7.Name = "cbwC7"
        Me.cbwC7.Size = New System.Drawing.Size(72, 12)
        Me.cbwC7.TabIndex = 90
        Me.cbwC7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC6
        '
        Me.cbwC6.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC6.Location = New System.Drawing.Point(202, 56)
        Me.cbwC6.Name = "cbwC6"
        Me.cbwC6.Size = New System.Drawing.Size(72, 12)
        Me.cbwC6.TabIndex = 89
        Me.cbwC6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC3
        '
        Me.cbwC3.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC3.Location = New System.Drawing.Point(202, 23)
        Me.cbwC3.Name = "cbwC3"
        Me.cbwC3.Size = New System.Drawing.Size(72, 12)
        Me.cbwC3.TabIndex = 86
        Me.cbwC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC4
        '
        Me.cbwC4.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC4.Location = New System.Drawing.Point(202, 34)
        Me.cbwC4.Name = "cbwC4"
        Me.cbwC4.Size = New System.Drawing.Size(72, 12)
        Me.cbwC4.TabIndex = 87
        Me.cbwC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC5
        '
        Me.cbwC5.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC5.Location = New System.Drawing.Point(202, 45)
        Me.cbwC5.Name = "cbwC5"
        Me.cbwC5.Size = New System.Drawing.Size(72, 12)
        Me.cbwC5.TabIndex = 88
        Me.cbwC5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC2
        '
        Me.cbwC2.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC2.Location = New System.Drawing.Point(202, 12)
        Me.cbwC2.Name = "cbwC2"
        Me.cbwC2.Size = New System.Drawing.Size(72, 12)
        Me.cbwC2.TabIndex = 85
        Me.cbwC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwC1
        '
        Me.cbwC1.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwC1.Location = New System.Drawing.Point(202, 1)
        Me.cbwC1.Name = "cbwC1"
        Me.cbwC1.Size = New System.Drawing.Size(72, 12)
        Me.cbwC1.TabIndex = 84
        Me.cbwC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB28
        '
        Me.cbwB28.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB28.Location = New System.Drawing.Point(130, 298)
        Me.cbwB28.Name = "cbwB28"
        Me.cbwB28.Size = New System.Drawing.Size(72, 12)
        Me.cbwB28.TabIndex = 83
        Me.cbwB28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB27
        '
        Me.cbwB27.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB27.Location = New System.Drawing.Point(130, 287)
        Me.cbwB27.Name = "cbwB27"
        Me.cbwB27.Size = New System.Drawing.Size(72, 12)
        Me.cbwB27.TabIndex = 82
        Me.cbwB27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB26
        '
        Me.cbwB26.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB26.Location = New System.Drawing.Point(130, 276)
        Me.cbwB26.Name = "cbwB26"
        Me.cbwB26.Size = New System.Drawing.Size(72, 12)
        Me.cbwB26.TabIndex = 81
        Me.cbwB26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB23
        '
        Me.cbwB23.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB23.Location = New System.Drawing.Point(130, 243)
        Me.cbwB23.Name = "cbwB23"
        Me.cbwB23.Size = New System.Drawing.Size(72, 12)
        Me.cbwB23.TabIndex = 78
        Me.cbwB23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB24
        '
        Me.cbwB24.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB24.Location = New System.Drawing.Point(130, 254)
        Me.cbwB24.Name = "cbwB24"
        Me.cbwB24.Size = New System.Drawing.Size(72, 12)
        Me.cbwB24.TabIndex = 79
        Me.cbwB24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB25
        '
        Me.cbwB25.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB25.Location = New System.Drawing.Point(130, 265)
        Me.cbwB25.Name = "cbwB25"
        Me.cbwB25.Size = New System.Drawing.Size(72, 12)
        Me.cbwB25.TabIndex = 80
        Me.cbwB25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB22
        '
        Me.cbwB22.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB22.Location = New System.Drawing.Point(130, 232)
        Me.cbwB22.Name = "cbwB22"
        Me.cbwB22.Size = New System.Drawing.Size(72, 12)
        Me.cbwB22.TabIndex = 77
        Me.cbwB22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB21
        '
        Me.cbwB21.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB21.Location = New System.Drawing.Point(130, 221)
        Me.cbwB21.Name = "cbwB21"
        Me.cbwB21.Size = New System.Drawing.Size(72, 12)
        Me.cbwB21.TabIndex = 76
        Me.cbwB21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB18
        '
        Me.cbwB18.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB18.Location = New System.Drawing.Point(130, 188)
        Me.cbwB18.Name = "cbwB18"
        Me.cbwB18.Size = New System.Drawing.Size(72, 12)
        Me.cbwB18.TabIndex = 73
        Me.cbwB18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB19
        '
        Me.cbwB19.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB19.Location = New System.Drawing.Point(130, 199)
        Me.cbwB19.Name = "cbwB19"
        Me.cbwB19.Size = New System.Drawing.Size(72, 12)
        Me.cbwB19.TabIndex = 74
        Me.cbwB19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB20
        '
        Me.cbwB20.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB20.Location = New System.Drawing.Point(130, 210)
        Me.cbwB20.Name = "cbwB20"
        Me.cbwB20.Size = New System.Drawing.Size(72, 12)
        Me.cbwB20.TabIndex = 75
        Me.cbwB20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB17
        '
        Me.cbwB17.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB17.Location = New System.Drawing.Point(130, 177)
        Me.cbwB17.Name = "cbwB17"
        Me.cbwB17.Size = New System.Drawing.Size(72, 12)
        Me.cbwB17.TabIndex = 72
        Me.cbwB17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB16
        '
        Me.cbwB16.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB16.Location = New System.Drawing.Point(130, 166)
        Me.cbwB16.Name = "cbwB16"
        Me.cbwB16.Size = New System.Drawing.Size(72, 12)
        Me.cbwB16.TabIndex = 71
        Me.cbwB16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB13
        '
        Me.cbwB13.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB13.Location = New System.Drawing.Point(130, 133)
        Me.cbwB13.Name = "cbwB13"
        Me.cbwB13.Size = New System.Drawing.Size(72, 12)
        Me.cbwB13.TabIndex = 68
        Me.cbwB13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB14
        '
        Me.cbwB14.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB14.Location = New System.Drawing.Point(130, 144)
        Me.cbwB14.Name = "cbwB14"
        Me.cbwB14.Size = New System.Drawing.Size(72, 12)
        Me.cbwB14.TabIndex = 69
        Me.cbwB14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB15
        '
        Me.cbwB15.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB15.Location = New System.Drawing.Point(130, 155)
        Me.cbwB15.Name = "cbwB15"
        Me.cbwB15.Size = New System.Drawing.Size(72, 12)
        Me.cbwB15.TabIndex = 70
        Me.cbwB15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB12
        '
        Me.cbwB12.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB12.Location = New System.Drawing.Point(130, 122)
        Me.cbwB12.Name = "cbwB12"
        Me.cbwB12.Size = New System.Drawing.Size(72, 12)
        Me.cbwB12.TabIndex = 67
        Me.cbwB12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB11
        '
        Me.cbwB11.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB11.Location = New System.Drawing.Point(130, 111)
        Me.cbwB11.Name = "cbwB11"
        Me.cbwB11.Size = New System.Drawing.Size(72, 12)
        Me.cbwB11.TabIndex = 66
        Me.cbwB11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB8
        '
        Me.cbwB8.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB8.Location = New System.Drawing.Point(130, 78)
        Me.cbwB8.Name = "cbwB8"
        Me.cbwB8.Size = New System.Drawing.Size(72, 12)
        Me.cbwB8.TabIndex = 63
        Me.cbwB8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB9
        '
        Me.cbwB9.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB9.Location = New System.Drawing.Point(130, 89)
        Me.cbwB9.Name = "cbwB9"
        Me.cbwB9.Size = New System.Drawing.Size(72, 12)
        Me.cbwB9.TabIndex = 64
        Me.cbwB9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB10
        '
        Me.cbwB10.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB10.Location = New System.Drawing.Point(130, 100)
        Me.cbwB10.Name = "cbwB10"
        Me.cbwB10.Size = New System.Drawing.Size(72, 12)
        Me.cbwB10.TabIndex = 65
        Me.cbwB10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB7
        '
        Me.cbwB7.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB7.Location = New System.Drawing.Point(130, 67)
        Me.cbwB7.Name = "cbwB7"
        Me.cbwB7.Size = New System.Drawing.Size(72, 12)
        Me.cbwB7.TabIndex = 62
        Me.cbwB7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB6
        '
        Me.cbwB6.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB6.Location = New System.Drawing.Point(130, 56)
        Me.cbwB6.Name = "cbwB6"
        Me.cbwB6.Size = New System.Drawing.Size(72, 12)
        Me.cbwB6.TabIndex = 61
        Me.cbwB6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB3
        '
        Me.cbwB3.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB3.Location = New System.Drawing.Point(130, 23)
        Me.cbwB3.Name = "cbwB3"
        Me.cbwB3.Size = New System.Drawing.Size(72, 12)
        Me.cbwB3.TabIndex = 58
        Me.cbwB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB4
        '
        Me.cbwB4.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB4.Location = New System.Drawing.Point(130, 34)
        Me.cbwB4.Name = "cbwB4"
        Me.cbwB4.Size = New System.Drawing.Size(72, 12)
        Me.cbwB4.TabIndex = 59
        Me.cbwB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB5
        '
        Me.cbwB5.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB5.Location = New System.Drawing.Point(130, 45)
        Me.cbwB5.Name = "cbwB5"
        Me.cbwB5.Size = New System.Drawing.Size(72, 12)
        Me.cbwB5.TabIndex = 60
        Me.cbwB5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB2
        '
        Me.cbwB2.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB2.Location = New System.Drawing.Point(130, 12)
        Me.cbwB2.Name = "cbwB2"
        Me.cbwB2.Size = New System.Drawing.Size(72, 12)
        Me.cbwB2.TabIndex = 57
        Me.cbwB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwB1
        '
        Me.cbwB1.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwB1.Location = New System.Drawing.Point(130, 1)
        Me.cbwB1.Name = "cbwB1"
        Me.cbwB1.Size = New System.Drawing.Size(72, 12)
        Me.cbwB1.TabIndex = 56
        Me.cbwB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA28
        '
        Me.cbwA28.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA28.Location = New System.Drawing.Point(58, 298)
        Me.cbwA28.Name = "cbwA28"
        Me.cbwA28.Size = New System.Drawing.Size(72, 12)
        Me.cbwA28.TabIndex = 55
        Me.cbwA28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA27
        '
        Me.cbwA27.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA27.Location = New System.Drawing.Point(58, 287)
        Me.cbwA27.Name = "cbwA27"
        Me.cbwA27.Size = New System.Drawing.Size(72, 12)
        Me.cbwA27.TabIndex = 54
        Me.cbwA27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA26
        '
        Me.cbwA26.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA26.Location = New System.Drawing.Point(58, 276)
        Me.cbwA26.Name = "cbwA26"
        Me.cbwA26.Size = New System.Drawing.Size(72, 12)
        Me.cbwA26.TabIndex = 53
        Me.cbwA26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA23
        '
        Me.cbwA23.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA23.Location = New System.Drawing.Point(58, 243)
        Me.cbwA23.Name = "cbwA23"
        Me.cbwA23.Size = New System.Drawing.Size(72, 12)
        Me.cbwA23.TabIndex = 50
        Me.cbwA23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA24
        '
        Me.cbwA24.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA24.Location = New System.Drawing.Point(58, 254)
        Me.cbwA24.Name = "cbwA24"
        Me.cbwA24.Size = New System.Drawing.Size(72, 12)
        Me.cbwA24.TabIndex = 51
        Me.cbwA24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA25
        '
        Me.cbwA25.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA25.Location = New System.Drawing.Point(58, 265)
        Me.cbwA25.Name = "cbwA25"
        Me.cbwA25.Size = New System.Drawing.Size(72, 12)
        Me.cbwA25.TabIndex = 52
        Me.cbwA25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA22
        '
        Me.cbwA22.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA22.Location = New System.Drawing.Point(58, 232)
        Me.cbwA22.Name = "cbwA22"
        Me.cbwA22.Size = New System.Drawing.Size(72, 12)
        Me.cbwA22.TabIndex = 49
        Me.cbwA22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA21
        '
        Me.cbwA21.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA21.Location = New System.Drawing.Point(58, 221)
        Me.cbwA21.Name = "cbwA21"
        Me.cbwA21.Size = New System.Drawing.Size(72, 12)
        Me.cbwA21.TabIndex = 48
        Me.cbwA21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA18
        '
        Me.cbwA18.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA18.Location = New System.Drawing.Point(58, 188)
        Me.cbwA18.Name = "cbwA18"
        Me.cbwA18.Size = New System.Drawing.Size(72, 12)
        Me.cbwA18.TabIndex = 45
        Me.cbwA18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA19
        '
        Me.cbwA19.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA19.Location = New System.Drawing.Point(58, 199)
        Me.cbwA19.Name = "cbwA19"
        Me.cbwA19.Size = New System.Drawing.Size(72, 12)
        Me.cbwA19.TabIndex = 46
        Me.cbwA19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA20
        '
        Me.cbwA20.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA20.Location = New System.Drawing.Point(58, 210)
        Me.cbwA20.Name = "cbwA20"
        Me.cbwA20.Size = New System.Drawing.Size(72, 12)
        Me.cbwA20.TabIndex = 47
        Me.cbwA20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA17
        '
        Me.cbwA17.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA17.Location = New System.Drawing.Point(58, 177)
        Me.cbwA17.Name = "cbwA17"
        Me.cbwA17.Size = New System.Drawing.Size(72, 12)
        Me.cbwA17.TabIndex = 44
        Me.cbwA17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA16
        '
        Me.cbwA16.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA16.Location = New System.Drawing.Point(58, 166)
        Me.cbwA16.Name = "cbwA16"
        Me.cbwA16.Size = New System.Drawing.Size(72, 12)
        Me.cbwA16.TabIndex = 43
        Me.cbwA16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA13
        '
        Me.cbwA13.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA13.Location = New System.Drawing.Point(58, 133)
        Me.cbwA13.Name = "cbwA13"
        Me.cbwA13.Size = New System.Drawing.Size(72, 12)
        Me.cbwA13.TabIndex = 40
        Me.cbwA13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA14
        '
        Me.cbwA14.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA14.Location = New System.Drawing.Point(58, 144)
        Me.cbwA14.Name = "cbwA14"
        Me.cbwA14.Size = New System.Drawing.Size(72, 12)
        Me.cbwA14.TabIndex = 41
        Me.cbwA14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA15
        '
        Me.cbwA15.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA15.Location = New System.Drawing.Point(58, 155)
        Me.cbwA15.Name = "cbwA15"
        Me.cbwA15.Size = New System.Drawing.Size(72, 12)
        Me.cbwA15.TabIndex = 42
        Me.cbwA15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA12
        '
        Me.cbwA12.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA12.Location = New System.Drawing.Point(58, 122)
        Me.cbwA12.Name = "cbwA12"
        Me.cbwA12.Size = New System.Drawing.Size(72, 12)
        Me.cbwA12.TabIndex = 39
        Me.cbwA12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA11
        '
        Me.cbwA11.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA11.Location = New System.Drawing.Point(58, 111)
        Me.cbwA11.Name = "cbwA11"
        Me.cbwA11.Size = New System.Drawing.Size(72, 12)
        Me.cbwA11.TabIndex = 38
        Me.cbwA11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA8
        '
        Me.cbwA8.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA8.Location = New System.Drawing.Point(58, 78)
        Me.cbwA8.Name = "cbwA8"
        Me.cbwA8.Size = New System.Drawing.Size(72, 12)
        Me.cbwA8.TabIndex = 35
        Me.cbwA8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA9
        '
        Me.cbwA9.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA9.Location = New System.Drawing.Point(58, 89)
        Me.cbwA9.Name = "cbwA9"
        Me.cbwA9.Size = New System.Drawing.Size(72, 12)
        Me.cbwA9.TabIndex = 36
        Me.cbwA9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA10
        '
        Me.cbwA10.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA10.Location = New System.Drawing.Point(58, 100)
        Me.cbwA10.Name = "cbwA10"
        Me.cbwA10.Size = New System.Drawing.Size(72, 12)
        Me.cbwA10.TabIndex = 37
        Me.cbwA10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA7
        '
        Me.cbwA7.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA7.Location = New System.Drawing.Point(58, 67)
        Me.cbwA7.Name = "cbwA7"
        Me.cbwA7.Size = New System.Drawing.Size(72, 12)
        Me.cbwA7.TabIndex = 34
        Me.cbwA7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA6
        '
        Me.cbwA6.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA6.Location = New System.Drawing.Point(58, 56)
        Me.cbwA6.Name = "cbwA6"
        Me.cbwA6.Size = New System.Drawing.Size(72, 12)
        Me.cbwA6.TabIndex = 33
        Me.cbwA6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA3
        '
        Me.cbwA3.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA3.Location = New System.Drawing.Point(58, 23)
        Me.cbwA3.Name = "cbwA3"
        Me.cbwA3.Size = New System.Drawing.Size(72, 12)
        Me.cbwA3.TabIndex = 30
        Me.cbwA3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA4
        '
        Me.cbwA4.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA4.Location = New System.Drawing.Point(58, 34)
        Me.cbwA4.Name = "cbwA4"
        Me.cbwA4.Size = New System.Drawing.Size(72, 12)
        Me.cbwA4.TabIndex = 31
        Me.cbwA4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA5
        '
        Me.cbwA5.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA5.Location = New System.Drawing.Point(58, 45)
        Me.cbwA5.Name = "cbwA5"
        Me.cbwA5.Size = New System.Drawing.Size(72, 12)
        Me.cbwA5.TabIndex = 32
        Me.cbwA5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA2
        '
        Me.cbwA2.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA2.Location = New System.Drawing.Point(58, 12)
        Me.cbwA2.Name = "cbwA2"
        Me.cbwA2.Size = New System.Drawing.Size(72, 12)
        Me.cbwA2.TabIndex = 29
        Me.cbwA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbwA1
        '
        Me.cbwA1.BackColor = System.Drawing.Color.Gainsboro
        Me.cbwA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cbwA1.Location = New System.Drawing.Point(58, 1)
        Me.cbwA1.Name = "cbwA1"
        Me.cbwA1.Size = New System.Drawing.Size(72, 12)
        Me.cbwA1.TabIndex = 28
        Me.cbwA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX28
        '
        Me.PortX28.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX28.Location = New System.Drawing.Point(0, 298)
        Me.PortX28.Name = "PortX28"
        Me.PortX28.Size = New System.Drawing.Size(58, 12)
        Me.PortX28.TabIndex = 27
        Me.PortX28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX27
        '
        Me.PortX27.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX27.Location = New System.Drawing.Point(0, 287)
        Me.PortX27.Name = "PortX27"
        Me.PortX27.Size = New System.Drawing.Size(58, 12)
        Me.PortX27.TabIndex = 26
        Me.PortX27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX26
        '
        Me.PortX26.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX26.Location = New System.Drawing.Point(0, 276)
        Me.PortX26.Name = "PortX26"
        Me.PortX26.Size = New System.Drawing.Size(58, 12)
        Me.PortX26.TabIndex = 25
        Me.PortX26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX23
        '
        Me.PortX23.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX23.Location = New System.Drawing.Point(0, 243)
        Me.PortX23.Name = "PortX23"
        Me.PortX23.Size = New System.Drawing.Size(58, 12)
        Me.PortX23.TabIndex = 22
        Me.PortX23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX24
        '
        Me.PortX24.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX24.Location = New System.Drawing.Point(0, 254)
        Me.PortX24.Name = "PortX24"
        Me.PortX24.Size = New System.Drawing.Size(58, 12)
        Me.PortX24.TabIndex = 23
        Me.PortX24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX25
        '
        Me.PortX25.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX25.Location = New System.Drawing.Point(0, 265)
        Me.PortX25.Name = "PortX25"
        Me.PortX25.Size = New System.Drawing.Size(58, 12)
        Me.PortX25.TabIndex = 24
        Me.PortX25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX22
        '
        Me.PortX22.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX22.Location = New System.Drawing.Point(0, 232)
        Me.PortX22.Name = "PortX22"
        Me.PortX22.Size = New System.Drawing.Size(58, 12)
        Me.PortX22.TabIndex = 21
        Me.PortX22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX21
        '
        Me.PortX21.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX21.Location = New System.Drawing.Point(0, 221)
        Me.PortX21.Name = "PortX21"
        Me.PortX21.Size = New System.Drawing.Size(58, 12)
        Me.PortX21.TabIndex = 20
        Me.PortX21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX18
        '
        Me.PortX18.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX18.Location = New System.Drawing.Point(0, 188)
        Me.PortX18.Name = "PortX18"
        Me.PortX18.Size = New System.Drawing.Size(58, 12)
        Me.PortX18.TabIndex = 17
        Me.PortX18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX19
        '
        Me.PortX19.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX19.Location = New System.Drawing.Point(0, 199)
        Me.PortX19.Name = "PortX19"
        Me.PortX19.Size = New System.Drawing.Size(58, 12)
        Me.PortX19.TabIndex = 18
        Me.PortX19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX20
        '
        Me.PortX20.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX20.Location = New System.Drawing.Point(0, 210)
        Me.PortX20.Name = "PortX20"
        Me.PortX20.Size = New System.Drawing.Size(58, 12)
        Me.PortX20.TabIndex = 19
        Me.PortX20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX17
        '
        Me.PortX17.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX17.Location = New System.Drawing.Point(0, 177)
        Me.PortX17.Name = "PortX17"
        Me.PortX17.Size = New System.Drawing.Size(58, 12)
        Me.PortX17.TabIndex = 16
        Me.PortX17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX16
        '
        Me.PortX16.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX16.Location = New System.Drawing.Point(0, 166)
        Me.PortX16.Name = "PortX16"
        Me.PortX16.Size = New System.Drawing.Size(58, 12)
        Me.PortX16.TabIndex = 15
        Me.PortX16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX13
        '
        Me.PortX13.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX13.Location = New System.Drawing.Point(0, 133)
        Me.PortX13.Name = "PortX13"
        Me.PortX13.Size = New System.Drawing.Size(58, 12)
        Me.PortX13.TabIndex = 12
        Me.PortX13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX14
        '
        Me.PortX14.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX14.Location = New System.Drawing.Point(0, 144)
        Me.PortX14.Name = "PortX14"
        Me.PortX14.Size = New System.Drawing.Size(58, 12)
        Me.PortX14.TabIndex = 13
        Me.PortX14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX15
        '
        Me.PortX15.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX15.Location = New System.Drawing.Point(0, 155)
        Me.PortX15.Name = "PortX15"
        Me.PortX15.Size = New System.Drawing.Size(58, 12)
        Me.PortX15.TabIndex = 14
        Me.PortX15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX12
        '
        Me.PortX12.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX12.Location = New System.Drawing.Point(0, 122)
        Me.PortX12.Name = "PortX12"
        Me.PortX12.Size = New System.Drawing.Size(58, 12)
        Me.PortX12.TabIndex = 11
        Me.PortX12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX11
        '
        Me.PortX11.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX11.Location = New System.Drawing.Point(0, 111)
        Me.PortX11.Name = "PortX11"
        Me.PortX11.Size = New System.Drawing.Size(58, 12)
        Me.PortX11.TabIndex = 10
        Me.PortX11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX8
        '
        Me.PortX8.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX8.Location = New System.Drawing.Point(0, 78)
        Me.PortX8.Name = "PortX8"
        Me.PortX8.Size = New System.Drawing.Size(58, 12)
        Me.PortX8.TabIndex = 7
        Me.PortX8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX9
        '
        Me.PortX9.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX9.Location = New System.Drawing.Point(0, 89)
        Me.PortX9.Name = "PortX9"
        Me.PortX9.Size = New System.Drawing.Size(58, 12)
        Me.PortX9.TabIndex = 8
        Me.PortX9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX10
        '
        Me.PortX10.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortX10.Location = New System.Drawing.Point(0, 100)
        Me.PortX10.Name = "PortX10"
        Me.PortX10.Size = New System.Drawing.Size(58, 12)
        Me.PortX10.TabIndex = 9
        Me.PortX10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX7
        '
        Me.PortX7.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX7.Location = New System.Drawing.Point(0, 67)
        Me.PortX7.Name = "PortX7"
        Me.PortX7.Size = New System.Drawing.Size(58, 12)
        Me.PortX7.TabIndex = 6
        Me.PortX7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX6
        '
        Me.PortX6.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX6.Location = New System.Drawing.Point(0, 56)
        Me.PortX6.Name = "PortX6"
        Me.PortX6.Size = New System.Drawing.Size(58, 12)
        Me.PortX6.TabIndex = 5
        Me.PortX6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX3
        '
        Me.PortX3.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX3.Location = New System.Drawing.Point(0, 23)
        Me.PortX3.Name = "PortX3"
        Me.PortX3.Size = New System.Drawing.Size(58, 12)
        Me.PortX3.TabIndex = 2
        Me.PortX3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX4
        '
        Me.PortX4.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX4.Location = New System.Drawing.Point(0, 34)
        Me.PortX4.Name = "PortX4"
        Me.PortX4.Size = New System.Drawing.Size(58, 12)
        Me.PortX4.TabIndex = 3
        Me.PortX4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX5
        '
        Me.PortX5.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX5.Location = New System.Drawing.Point(0, 45)
        Me.PortX5.Name = "PortX5"
        Me.PortX5.Size = New System.Drawing.Size(58, 12)
        Me.PortX5.TabIndex = 4
        Me.PortX5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX2
        '
        Me.PortX2.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX2.Location = New System.Drawing.Point(0, 12)
        Me.PortX2.Name = "PortX2"
        Me.PortX2.Size = New System.Drawing.Size(58, 12)
        Me.PortX2.TabIndex = 1
        Me.PortX2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PortX1
        '
        Me.PortX1.BackColor = System.Drawing.Color.Gainsboro
        Me.PortX1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortX1.Location = New System.Drawing.Point(0, 1)
        Me.PortX1.Name = "PortX1"
        Me.PortX1.Size = New System.Drawing.Size(58, 12)
        Me.PortX1.TabIndex = 0
        Me.PortX1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmPort
        '
        Me.cmPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ClearVt, Me.EditVT, Me.HpVt, Me.sep1, Me.ClearPort, Me.DropSts, Me.HpPort, Me.sep2, Me.ClearTable})
        '
        'ClearVt
        '
        Me.ClearVt.Index = 0
        Me.ClearVt.Text = "Clear x,x"
        '
        'EditVT
        '
        Me.EditVT.Index = 1
        Me.EditVT.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vc1})
        Me.EditVT.Text = "Connect x,x"
        '
        'vc1
        '
        Me.vc1.Index = 0
        Me.vc1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vt1, Me.vt2, Me.vt3, Me.vt4, Me.vt5, Me.vt6, Me.vt7, Me.vt8, Me.vt9, Me.vt10, Me.vt11, Me.vt12, Me.vt13, Me.vt14, Me.vt15, Me.vt16, Me.vt17, Me.vt18, Me.vt19, Me.vt20, Me.vt21, Me.vt22, Me.vt23, Me.vt24, Me.vt25, Me.vt26, Me.vt27, Me.vt28})
        Me.vc1.Text = "STS-1#1"
        '
        'vt1
        '
        Me.vt1.Index = 0
        Me.vt1.Text = "VT#1"
        '
        'vt2
        '
        Me.vt2.Index = 1
        Me.vt2.Text = "VT#2"
        '
        'vt3
        '
        Me.vt3.Index = 2
        Me.vt3.Text = "VT#3"
        '
        'vt4
        '
        Me.vt4.Index = 3
        Me.vt4.Text = "VT#4"
        '
        'vt5
        '
        Me.vt5.Index = 4
        Me.vt5.Text = "VT#5"
        '
        'vt6
        '
        Me.vt6.Index = 5
        Me.vt6.Text = "VT#6"
        '
        'vt7
        '
        Me.vt7.Index = 6
        Me.vt7.Text = "VT#7"
        '
        'vt8
        '
        Me.vt8.Index = 7
        Me.vt8.Text = "VT#8"
        '
        'vt9
        '
        Me.vt9.Index = 8
        Me.vt9.Text = "VT#9"
        '
        'vt10
        '
        Me.vt10.Index = 9
        Me.vt10.Text = "VT#10"
        '
        'vt11
        '
        Me.vt11.Index = 10
        Me.vt11.Text = "VT#11"
        '
        'vt12
        '
        Me.vt12.Index = 11
        Me.vt12.Text = "VT#12"
        '
        'vt13
        '
        Me.vt13.Index = 12
        Me.vt13.Text = "VT#13"
        '
        'vt14
        '
        Me.vt14.Index = 13
        Me.vt14.Text = "VT#14"
        '
        'vt15
        '
        Me.vt15.Index = 14
        Me.vt15.Text = "VT#15"
        '
        'vt16
        '
        Me.vt16.Index = 15
        Me.vt16.Text = "VT#16"
        '
        'vt17
        '
        Me.vt17.Index = 16
        Me.vt17.Text = "VT#17"
        '
        'vt18
        '
        Me.vt18.Index = 17
        Me.vt18.Text = "VT#18"
        '
        'vt19
        '
        Me.vt19.Index = 18
        Me.vt19.Text = "VT#19"
        '
        'vt20
        '
        Me.vt20.Index = 19
        Me.vt20.Text = "VT#20"
        '
        'vt21
        '
        Me.vt21.Index = 20
        Me.vt21.Text = "VT#21"
        '
        'vt22
        '
        Me.vt22.Index = 21
        Me.vt22.Text = "VT#22"
        '
        'vt23
        '
        Me.vt23.Index = 22
        Me.vt23.Text = "VT#23"
        '
        'vt24
        '
        Me.vt24.Index = 23
        Me.vt24.Text = "VT#24"
        '
        'vt25
        '
        Me.vt25.Index = 24
        Me.vt25.Text = "VT#25"
        '
        'vt26
        '
        Me.vt26.Index = 25
        Me.vt26.Text = "VT#26"
        '
        'vt27
        '
        Me.vt27.Index = 26
        Me.vt27.Text = "VT#27"
        '
        'vt28
        '
        Me.vt28.Index = 27
        Me.vt28.Text = "VT#28"
        '
        'HpVt
        '
        Me.HpVt.Index = 2
        Me.HpVt.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.hp1})
        Me.HpVt.Text = "Hairpin x,x"
        '
        'hp1
        '
        Me.hp1.Index = 0
        Me.hp1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.vp1, Me.vp2, Me.vp3, Me.vp4, Me.vp5, Me.vp6, Me.vp7, Me.vp8, Me.vp9, Me.vp10, Me.vp11, Me.vp12, Me.vp13, Me.vp14, Me.vp15, Me.vp16, Me.vp17, Me.vp18, Me.vp19, Me.vp20, Me.vp21, Me.vp22, Me.vp23, Me.vp24, Me.vp25, Me.vp26, Me.vp27, Me.vp28})
        Me.hp1.Text = "Port X"
        '
        'vp1
        '
        Me.vp1.Index = 0
        Me.vp1.Text = "VT#1"
        '
        'vp2
        '
        Me.vp2.Index = 1
        Me.vp2.Text = "VT#2"
        '
        'vp3
        '
        Me.vp3.Index = 2
        Me.vp3.Text = "VT#3"
        '
        'vp4
        '
        Me.vp4.Index = 3
        Me.vp4.Text = "VT#4"
        '
        'vp5
        '
        Me.vp5.Index = 4
        Me.vp5.Text = "VT#5"
        '
        'vp6
        '
        Me.vp6.Index = 5
        Me.vp6.Text = "VT#6"
        '
        'vp7
        '
        Me.vp7.Index = 6
        Me.vp7.Text = "VT#7"
        '
        'vp8
        '
        Me.vp8.Index = 7
        Me.vp8.Text = "VT#8"
        '
        'vp9
        '
        Me.vp9.Index = 8
        Me.vp9.Text = "VT#9"
        '
        'vp10
        '
        Me.vp10.Index = 9
        Me.vp10.Text = "VT#10"
        '
        'vp11
        '
        Me.vp11.Index = 10
        Me.vp11.Text = "VT#11"
        '
        'vp12
        '
        Me.vp12.Index = 11
        Me.vp12.Text = "VT#12"
        '
        'vp13
        '
        Me.vp13.Index = 12
        Me.vp13.Text = "VT#13"
        '
        'vp14
        '
        Me.vp14.Index = 13
        Me.vp14.Text = "VT#14"
        '
        'vp15
        '
        Me.vp15.Index = 14
        Me.vp15.Text = "VT#15"
        '
        'vp16
        '
        Me.vp16.Index = 15
        Me.vp16.Text = "VT#16"
        '
        'vp17
        '
        Me.vp17.Index = 16
        Me.vp17.Text = "VT#17"
        '
        'vp18
        '
        Me.vp18.Index = 17
        Me.vp18.Text = "VT#18"
        '
        'vp19
        '
        Me.vp19.Index = 18
        Me.vp19.Text = "VT#19"
        '
        'vp20
        '
        Me.vp20.Index = 19
        Me.vp20.Text = "VT#20"
        '
        'vp21
        '
        Me.vp21.Index = 20
        Me.vp21.Text = "VT#21"
        '
        'vp22
        '
        Me.vp22.Index = 21
        Me.vp22.Text = "VT#22"
        '
        'vp23
        '
        Me.vp23.Index = 22
        Me.vp23.Text = "VT#23"
        '
        'vp24
        '
        Me.vp24.Index = 23
        Me.vp24.Text = "VT#24"
        '
        'vp25
        '
        Me.vp25.Index = 24
        Me.vp25.Text = "VT#25"
        '
        'vp26
        '
        Me.vp26.Index = 25
        Me.vp26.Text = "VT#26"
        '
        'vp27
        '
        Me.vp27.Index = 26
        Me.vp27.Text = "VT#27"
        '
        'vp28
        '
        Me.vp28.Index = 27
        Me.vp28.Text = "VT#28"
        '
        'sep1
        '
        Me.sep1.Index = 3
        Me.sep1.Text = "-"
        '
        'ClearPort
        '
        Me.ClearPort.Index = 4
        Me.ClearPort.Text = "Clear Port"
        '
        'DropSts
        '
        Me.DropSts.Index = 5
        Me.DropSts.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Sts1, Me.Sts2, Me.Sts3, Me.Sts4, Me.Sts5, Me.Sts6, Me.Sts7, Me.Sts8, Me.Sts9, Me.Sts10, Me.Sts11, Me.Sts12})
        Me.DropSts.Text = "Connect Port"
        '
        'Sts1
        '
        Me.Sts1.Index = 0
        Me.Sts1.Text = "STS-1 #1"
        '
        'Sts2
        '
        Me.Sts2.Index = 1
        Me.Sts2.Text = "STS-1 #2"
        '
        'Sts3
        '
        Me.Sts3.Index = 2
        Me.Sts3.Text = "STS-1 #3"
        '
        'Sts4
        '
        Me.Sts4.Index = 3
        Me.Sts4.Text = "STS-1 #4"
        '
        'Sts5
        '
        Me.Sts5.Index = 4
        Me.Sts5.Text = "STS-1 #5"
        '
        'Sts6
        '
        Me.Sts6.Index = 5
        Me.Sts6.Text = "STS-1 #6"
        '
        'Sts7
        '
        Me.Sts7.Index = 6
        Me.Sts7.Text = "STS-1 #7"
        '
        'Sts8
        '
        Me.Sts8.Index = 7
        Me.Sts8.Text = "STS-1 #8"
        '
        'Sts9
        '
        Me.Sts9.Index = 8
        Me.Sts9.Text = "STS-1 #9"
        '
        'Sts10
        '
        Me.Sts10.Index = 9
        Me.Sts10.Text = "STS-1 #10"
        '
        'Sts11
        '
        Me.Sts11.Index = 10
        Me.Sts11.Text = "STS-1 #11"
        '
        'Sts12
        '
        Me.Sts12.Index = 11
        Me.Sts12.Text = "STS-1 #12"
        '
        'HpPort
        '
        Me.HpPort.Index = 6
        Me.HpPort.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.HpX, Me.HpA, Me.HpB, Me.HpC, Me.HpD, Me.HpE, Me.HpF})
        Me.HpPort.Text = "Hairpin Port"
        '
        'HpX
        '
        Me.HpX.Index = 0
        Me.HpX.Text = "Port X"
        '
        'HpA
        '
        Me.HpA.Index = 1
        Me.HpA.Text = "CBW-A"
        '
        'HpB
        '
        Me.HpB.Index = 2
        Me.HpB.Text = "CBW-B"
        '
        'HpC
        '
        Me.HpC.Index = 3
        Me.HpC.Text = "CBW-C"
        '
        'HpD
        '
        Me.HpD.Index = 4
        Me.HpD.Text = "CBW-D"
        '
        'HpE
        '
        Me.HpE.Index = 5
        Me.HpE.Text = "CBW-E"
        '
        'HpF
        '
        Me.HpF.Index = 6
        Me.HpF.Text = "CBW-F"
        '
        'sep2
        '
        Me.sep2.Index = 7
        Me.sep2.Text = "-"
        '
        'ClearTable
        '
        Me.ClearTable.Index = 8
        Me.ClearTable.Text = "Clear All VT Connections"
        '
        'cmSPE
        '
        Me.cmSPE.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.spe1, Me.spe2, Me.spe3, Me.spe4, Me.spe5, Me.spe6, Me.spe7, Me.spe8, Me.spe9, Me.spe10, Me.spe11, Me.spe12, Me.MenuItem1, Me.SpeClear})
        '
        'spe1
        '
        Me.spe1.Index = 0
        Me.spe1.Text = "STS-1#1"
        '
        'spe2
        '
        Me.spe2.Index = 1
        Me.spe2.Text = "STS-1#2"
        '
        'spe3
        '
        Me.spe3.Index = 2
        Me.spe3.Text = "STS-1#3"
        '
        'spe4
        '
        Me.spe4.Index = 3
        Me.spe4.Text = "STS-1#4"
        '
        'spe5
        '
        Me.spe5.Index = 4
        Me.spe5.Text = "STS-1#5"
        '
        'spe6
        '
        Me.spe6.Index = 5
        Me.spe6.Text = "STS-1#6"
        '
        'spe7
        '
        Me.spe7.Index = 6
        Me.spe7.Text = "STS-1#7"
        '
        'spe8
        '
        Me.spe8.Index = 7
        Me.spe8.Text = "STS-1#8"
        '
        'spe9
        '
        Me.spe9.Index = 8
        Me.spe9.Text = "STS-1#9"
        '
        'spe10
        '
        Me.spe10.Index = 9
        Me.spe10.Text = "STS-1#10"
        '
        'spe11
        '
        Me.spe11.Index = 10
        Me.spe11.Text = "STS-1#11"
        '
        'spe12
        '
        Me.spe12.Index = 11
        Me.spe12.Text = "STS-1#12"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 12
        Me.MenuItem1.Text = "-"
        '
        'SpeClear
        '
        Me.SpeClear.Index = 13
        Me.SpeClear.Text = "Clear CBW"
        '
        'cmSlot
        '
        Me.cmSlot.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.slot1, Me.slot2, Me.slot3, Me.slot4, Me.slot5, Me.slot6, Me.slot7, Me.slot8, Me.slot9, Me.slot10, Me.slot11, Me.slot12, Me.slotClear, Me.slotportclear, Me.MenuItem2, Me.slotvt})
        '
        'slot1
        '
        Me.slot1.Index = 0
        Me.slot1.Text = "STS-1#1"
        '
        'slot2
        '
        Me.slot2.Index = 1
        Me.slot2.Text = "STS-1#2"
        '
        'slot3
        '
        Me.slot3.Index = 2
        Me.slot3.Text = "STS-1#3"
        '
        'slot4
        '
        Me.slot4.Index = 3
        Me.slot4.Text = "STS-1#4"
        '
        'slot5
        '
        Me.slot5.Index = 4
        Me.slot5.Text = "STS-1#5"
        '
        'slot6
        '
        Me.slot6.Index = 5
        Me.slot6.Text = "STS-1#6"
        '
        'slot7
        '
        Me.slot7.Index = 6
        Me.slot7.Text = "STS-1#7"
        '
        'slot8
        '
        Me.slot8.Index = 7
        Me.slot8.Text = "STS-1#8"
        '
        'slot9
        '
        Me.slot9.Index = 8
        Me.slot9.Text = "STS-1#9"
        '
        'slot10
        '
        Me.slot10.Index = 9
        Me.slot10.Text = "STS-1#10"
        '
        'slot11
        '
        Me.slot11.Index = 10
        Me.slot11.Text = "STS-1#11"
        '
        'slot12
        '
        Me.slot12.Index = 11
        Me.slot12.Text = "STS-1#12"
        '
        'slotClear
        '
        Me.slotClear.Index = 12
        Me.slotClear.Text = "Clear CBW Slot"
        '
        'slotportclear
        '
        Me.slotportclear.Index = 13
        Me.slotportclear.Text = "Clear CBW Port"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 14
        Me.MenuItem2.Text = "-"
        '
        'slotvt
        '
        Me.slotvt.Index = 15
        Me.slotvt.Text = "Allow VT Connections on Slot#1"
        '
        'cbwB
        '
        Me.cbwB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwB.Items.AddRange(New Object() {"VT Drop", "VT Tie", "SPE Drop", "SPE Tie", "CBW-3", "CBW-4", "CBW-6", "CBW-12", "Disabled"})
        Me.cbwB.Location = New System.Drawing.Point(131, 0)
        Me.cbwB.MaxDropDownItems = 10
        Me.cbwB.Name = "cbwB"
        Me.cbwB.Size = New System.Drawing.Size(72, 21)
        Me.cbwB.TabIndex = 1
        '
        'cbwA
        '
        Me.cbwA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwA.Items.AddRange(New Object() {"VT Drop", "VT Tie", "SPE Drop", "SPE Tie", "CBW-3", "CBW-4", "CBW-6", "CBW-12", "Disabled"})
        Me.cbwA.Location = New System.Drawing.Point(59, 0)
        Me.cbwA.MaxDropDownItems = 10
        Me.cbwA.Name = "cbwA"
        Me.cbwA.Size = New System.Drawing.Size(72, 21)
        Me.cbwA.TabIndex = 0
        '
        'cbwC
        '
        Me.cbwC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwC.Items.AddRange(New Object() {"VT Drop", "VT Tie", "SPE Drop", "SPE Tie", "CBW-3", "CBW-4", "CBW-6", "CBW-12", "Disabled"})
        Me.cbwC.Location = New System.Drawing.Point(203, 0)
        Me.cbwC.MaxDropDownItems = 10
        Me.cbwC.Name = "cbwC"
        Me.cbwC.Size = New System.Drawing.Size(72, 21)
        Me.cbwC.TabIndex = 2
        '
        'cbwD
        '
        Me.cbwD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwD.Items.AddRange(New Object() {"VT Drop", "VT Tie", "SPE Drop", "SPE Tie", "CBW-3", "CBW-4", "CBW-6", "CBW-12", "Disabled"})
        Me.cbwD.Location = New System.Drawing.Point(275, 0)
        Me.cbwD.MaxDropDownItems = 10
        Me.cbwD.Name = "cbwD"
        Me.cbwD.Size = New System.Drawing.Size(72, 21)
        Me.cbwD.TabIndex = 3
        '
        'cbwE
        '
        Me.cbwE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwE.Items.AddRange(New Object() {"VT Drop", "VT Tie", "SPE Drop", "SPE Tie", "CBW-3", "CBW-4", "CBW-6", "CBW-12", "Disabled"})
        Me.cbwE.Location = New System.Drawing.Point(347, 0)
        Me.cbwE.MaxDropDownItems = 10
        Me.cbwE.Name = "cbwE"
        Me.cbwE.Size = New System.Drawing.Size(72, 21)
        Me.cbwE.TabIndex = 4
        '
        'cbwF
        '
        Me.cbwF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwF.Items.AddRange(New Object() {"VT Drop", "VT Tie", "SPE Drop", "SPE Tie", "CBW-3", "CBW-4", "CBW-6", "CBW-12", "Disabled"})
        Me.cbwF.Location = New System.Drawing.Point(419, 0)
        Me.cbwF.MaxDropDownItems = 10
        Me.cbwF.Name = "cbwF"
        Me.cbwF.Size = New System.Drawing.Size(72, 21)
        Me.cbwF.TabIndex = 5
        '
        'valrevexTsiOC12
        '
        Me.Controls.Add(Me.cbwF)
        Me.Controls.Add(Me.cbwE)
        Me.Controls.Add(Me.cbwD)
        Me.Controls.Add(Me.cbwC)
        Me.Controls.Add(Me.cbwA)
        Me.Controls.Add(Me.cbwB)
        Me.Controls.Add(Me.pnlTsi)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexTsiOC12"
        Me.Size = New System.Drawing.Size(492, 331)
        Me.pnlTsi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
