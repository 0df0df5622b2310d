Partial Class valrevexGbeLine
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdIncH4 = New System.Windows.Forms.Button()
        Me.lblTestL = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblPathId = New System.Windows.Forms.Label()
        Me.lblSlot1 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblSlotStatus = New System.Windows.Forms.Label()
        Me.lblRcvPaths = New System.Windows.Forms.Label()
        Me.lblRcvH4 = New System.Windows.Forms.Label()
        Me.lblLocBer = New System.Windows.Forms.Label()
        Me.lblLocCv = New System.Windows.Forms.Label()
        Me.lblFarBer = New System.Windows.Forms.Label()
        Me.lblFarCv = New System.Windows.Forms.Label()
        Me.lblSlot2 = New System.Windows.Forms.Label()
        Me.lblSlot3 = New System.Windows.Forms.Label()
        Me.lblSlot4 = New System.Windows.Forms.Label()
        Me.lblSlot5 = New System.Windows.Forms.Label()
        Me.lblSlot6 = New System.Windows.Forms.Label()
        Me.lblSlot7 = New System.Windows.Forms.Label()
        Me.lblSlot8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SpeSlot = New System.Windows.Forms.Label()
        Me.lblSlot9 = New System.Windows.Forms.Label()
        Me.lblSlot10 = New System.Windows.Forms.Label()
        Me.lblSlot11 = New System.Windows.Forms.Label()
        Me.lblSlot12 = New System.Windows.Forms.Label()
        Me.lblSlot13 = New System.Windows.Forms.Label()
        Me.lblSlot14 = New System.Windows.Forms.Label()
        Me.lblSlot15 = New System.Windows.Forms.Label()
        Me.lblSlot16 = New System.Windows.Forms.Label()
        Me.lblSlot17 = New System.Windows.Forms.Label()
        Me.lblSlot18 = New System.Windows.Forms.Label()
        Me.lblSlot19 = New System.Windows.Forms.Label()
        Me.lblSlot20 = New System.Windows.Forms.Label()
        Me.lblSlot21 = New System.Windows.Forms.Label()
        Me.lblSlot22 = New System.Windows.Forms.Label()
        Me.lblSlot23 = New System.Windows.Forms.Label()
        Me.lblSlot24 = New System.Windows.Forms.Label()
        Me.lblPathTotal = New System.Windows.Forms.Label()
        Me.lblRcvTdm = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmdIncH4
        '
        Me.cmdIncH4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncH4.Location = New System.Drawing.Point(331, 22)
        Me.cmdIncH4.Name = "cmdIncH4"
        Me.cmdIncH4.Size = New System.Drawing.Size(42, 20)
        Me.cmdIncH4.TabIndex = 400
        Me.cmdIncH4.Text = "Xmt"
        '
        'lblTestL
        '
        Me.lblTestL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestL.Location = New System.Drawing.Point(289, 4)
        Me.lblTestL.Name = "lblTestL"
        Me.lblTestL.Size = New System.Drawing.Size(84, 18)
        Me.lblTestL.TabIndex = 306
        Me.lblTestL.Text = "H4 (Test)"
        Me.lblTestL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(483, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 18)
        Me.Label4.TabIndex = 312
        Me.Label4.Text = "Far-End Errors"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPathId
        '
        Me.lblPathId.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathId.Location = New System.Drawing.Point(237, 22)
        Me.lblPathId.Name = "lblPathId"
        Me.lblPathId.Size = New System.Drawing.Size(52, 18)
        Me.lblPathId.TabIndex = 305
        Me.lblPathId.Text = "Path ID"
        Me.lblPathId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot1
        '
        Me.lblSlot1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot1.Location = New System.Drawing.Point(4, 42)
        Me.lblSlot1.Name = "lblSlot1"
        Me.lblSlot1.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot1.TabIndex = 321
        Me.lblSlot1.Text = "1"
        Me.lblSlot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(373, 4)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(110, 18)
        Me.Label32.TabIndex = 309
        Me.Label32.Text = "Near-End Errors"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlotStatus
        '
        Me.lblSlotStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlotStatus.Location = New System.Drawing.Point(47, 22)
        Me.lblSlotStatus.Name = "lblSlotStatus"
        Me.lblSlotStatus.Size = New System.Drawing.Size(86, 18)
        Me.lblSlotStatus.TabIndex = 302
        Me.lblSlotStatus.Text = "Status"
        Me.lblSlotStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRcvPaths
        '
        Me.lblRcvPaths.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvPaths.Location = New System.Drawing.Point(133, 4)
        Me.lblRcvPaths.Name = "lblRcvPaths"
        Me.lblRcvPaths.Size = New System.Drawing.Size(156, 18)
        Me.lblRcvPaths.TabIndex = 303
        Me.lblRcvPaths.Text = "Rcv STS-1 Paths"
        Me.lblRcvPaths.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRcvH4
        '
        Me.lblRcvH4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvH4.Location = New System.Drawing.Point(289, 22)
        Me.lblRcvH4.Name = "lblRcvH4"
        Me.lblRcvH4.Size = New System.Drawing.Size(42, 18)
        Me.lblRcvH4.TabIndex = 307
        Me.lblRcvH4.Text = "Rcv"
        Me.lblRcvH4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLocBer
        '
        Me.lblLocBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocBer.Location = New System.Drawing.Point(373, 22)
        Me.lblLocBer.Name = "lblLocBer"
        Me.lblLocBer.Size = New System.Drawing.Size(55, 18)
        Me.lblLocBer.TabIndex = 310
        Me.lblLocBer.Text = "BER"
        Me.lblLocBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLocCv
        '
        Me.lblLocCv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocCv.Location = New System.Drawing.Point(428, 22)
        Me.lblLocCv.Name = "lblLocCv"
        Me.lblLocCv.Size = New System.Drawing.Size(55, 18)
        Me.lblLocCv.TabIndex = 311
        Me.lblLocCv.Text = "CV"
        Me.lblLocCv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFarBer
        '
        Me.lblFarBer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarBer.Location = New System.Drawing.Point(483, 22)
        Me.lblFarBer.Name = "lblFarBer"
        Me.lblFarBer.Size = New System.Drawing.Size(55, 18)
        Me.lblFarBer.TabIndex = 313
        Me.lblFarBer.Text = "BER"
        Me.lblFarBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFarCv
        '
        Me.lblFarCv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarCv.Location = New System.Drawing.Point(538, 22)
        Me.lblFarCv.Name = "lblFarCv"
        Me.lblFarCv.Size = New System.Drawing.Size(55, 18)
        Me.lblFarCv.TabIndex = 314
        Me.lblFarCv.Text = "CV"
        Me.lblFarCv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot2
        '
        Me.lblSlot2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot2.Location = New System.Drawing.Point(4, 58)
        Me.lblSlot2.Name = "lblSlot2"
        Me.lblSlot2.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot2.TabIndex = 322
        Me.lblSlot2.Text = "2"
        Me.lblSlot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot3
        '
        Me.lblSlot3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot3.Location = New System.Drawing.Point(4, 74)
        Me.lblSlot3.Name = "lblSlot3"
        Me.lblSlot3.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot3.TabIndex = 323
        Me.lblSlot3.Text = "3"
        Me.lblSlot3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot4
        '
        Me.lblSlot4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot4.Location = New System.Drawing.Point(4, 90)
        Me.lblSlot4.Name = "lblSlot4"
        Me.lblSlot4.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot4.TabIndex = 324
        Me.lblSlot4.Text = "4"
        Me.lblSlot4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot5
        '
        Me.lblSlot5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot5.Location = New System.Drawing.Point(4, 106)
        Me.lblSlot5.Name = "lblSlot5"
        Me.lblSlot5.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot5.TabIndex = 325
        Me.lblSlot5.Text = "5"
        Me.lblSlot5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot6
        '
        Me.lblSlot6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot6.Location = New System.Drawing.Point(4, 122)
        Me.lblSlot6.Name = "lblSlot6"
        Me.lblSlot6.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot6.TabIndex = 326
        Me.lblSlot6.Text = "6"
        Me.lblSlot6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot7
        '
        Me.lblSlot7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot7.Location = New System.Drawing.Point(4, 138)
        Me.lblSlot7.Name = "lblSlot7"
        Me.lblSlot7.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot7.TabIndex = 327
        Me.lblSlot7.Text = "7"
        Me.lblSlot7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot8
        '
        Me.lblSlot8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot8.Location = New System.Drawing.Point(4, 154)
        Me.lblSlot8.Name = "lblSlot8"
        Me.lblSlot8.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot8.TabIndex = 328
        Me.lblSlot8.Text = "8"
        Me.lblSlot8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 18)
        Me.Label2.TabIndex = 301
        Me.Label2.Text = "Slot"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpeSlot
        '
        Me.SpeSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeSlot.Location = New System.Drawing.Point(4, 4)
        Me.SpeSlot.Name = "SpeSlot"
        Me.SpeSlot.Size = New System.Drawing.Size(32, 18)
        Me.SpeSlot.TabIndex = 300
        Me.SpeSlot.Text = "SPE"
        Me.SpeSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot9
        '
        Me.lblSlot9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot9.Location = New System.Drawing.Point(4, 170)
        Me.lblSlot9.Name = "lblSlot9"
        Me.lblSlot9.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot9.TabIndex = 329
        Me.lblSlot9.Text = "9"
        Me.lblSlot9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot10
        '
        Me.lblSlot10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot10.Location = New System.Drawing.Point(4, 186)
        Me.lblSlot10.Name = "lblSlot10"
        Me.lblSlot10.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot10.TabIndex = 330
        Me.lblSlot10.Text = "10"
        Me.lblSlot10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot11
        '
        Me.lblSlot11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot11.Location = New System.Drawing.Point(4, 202)
        Me.lblSlot11.Name = "lblSlot11"
        Me.lblSlot11.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot11.TabIndex = 331
        Me.lblSlot11.Text = "11"
        Me.lblSlot11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot12
        '
        Me.lblSlot12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot12.Location = New System.Drawing.Point(4, 218)
        Me.lblSlot12.Name = "lblSlot12"
        Me.lblSlot12.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot12.TabIndex = 332
        Me.lblSlot12.Text = "12"
        Me.lblSlot12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot13
        '
        Me.lblSlot13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot13.Location = New System.Drawing.Point(4, 234)
        Me.lblSlot13.Name = "lblSlot13"
        Me.lblSlot13.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot13.TabIndex = 333
        Me.lblSlot13.Text = "13"
        Me.lblSlot13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot14
        '
        Me.lblSlot14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot14.Location = New System.Drawing.Point(4, 250)
        Me.lblSlot14.Name = "lblSlot14"
        Me.lblSlot14.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot14.TabIndex = 334
        Me.lblSlot14.Text = "14"
        Me.lblSlot14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot15
        '
        Me.lblSlot15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot15.Location = New System.Drawing.Point(4, 266)
        Me.lblSlot15.Name = "lblSlot15"
        Me.lblSlot15.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot15.TabIndex = 335
        Me.lblSlot15.Text = "15"
        Me.lblSlot15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot16
        '
        Me.lblSlot16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot16.Location = New System.Drawing.Point(4, 282)
        Me.lblSlot16.Name = "lblSlot16"
        Me.lblSlot16.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot16.TabIndex = 336
        Me.lblSlot16.Text = "16"
        Me.lblSlot16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot17
        '
        Me.lblSlot17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot17.Location = New System.Drawing.Point(4, 298)
        Me.lblSlot17.Name = "lblSlot17"
        Me.lblSlot17.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot17.TabIndex = 337
        Me.lblSlot17.Text = "17"
        Me.lblSlot17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot18
        '
        Me.lblSlot18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot18.Location = New System.Drawing.Point(4, 314)
        Me.lblSlot18.Name = "lblSlot18"
        Me.lblSlot18.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot18.TabIndex = 338
        Me.lblSlot18.Text = "18"
        Me.lblSlot18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot19
        '
        Me.lblSlot19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot19.Location = New System.Drawing.Point(4, 330)
        Me.lblSlot19.Name = "lblSlot19"
        Me.lblSlot19.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot19.TabIndex = 339
        Me.lblSlot19.Text = "19"
        Me.lblSlot19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot20
        '
        Me.lblSlot20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot20.Location = New System.Drawing.Point(4, 346)
        Me.lblSlot20.Name = "lblSlot20"
        Me.lblSlot20.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot20.TabIndex = 340
        Me.lblSlot20.Text = "20"
        Me.lblSlot20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot21
        '
        Me.lblSlot21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot21.Location = New System.Drawing.Point(4, 362)
        Me.lblSlot21.Name = "lblSlot21"
        Me.lblSlot21.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot21.TabIndex = 341
        Me.lblSlot21.Text = "21"
        Me.lblSlot21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot22
        '
        Me.lblSlot22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot22.Location = New System.Drawing.Point(4, 378)
        Me.lblSlot22.Name = "lblSlot22"
        Me.lblSlot22.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot22.TabIndex = 342
        Me.lblSlot22.Text = "22"
        Me.lblSlot22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot23
        '
        Me.lblSlot23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot23.Location = New System.Drawing.Point(4, 394)
        Me.lblSlot23.Name = "lblSlot23"
        Me.lblSlot23.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot23.TabIndex = 343
        Me.lblSlot23.Text = "23"
        Me.lblSlot23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlot24
        '
        Me.lblSlot24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot24.Location = New System.Drawing.Point(4, 410)
        Me.lblSlot24.Name = "lblSlot24"
        Me.lblSlot24.Size = New System.Drawing.Size(32, 16)
        Me.lblSlot24.TabIndex = 344
        Me.lblSlot24.Text = "24"
        Me.lblSlot24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPathTotal
        '
        Me.lblPathTotal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathTotal.Location = New System.Drawing.Point(185, 22)
        Me.lblPathTotal.Name = "lblPathTotal"
        Me.lblPathTotal.Size = New System.Drawing.Size(52, 18)
        Me.lblPathTotal.TabIndex = 304
        Me.lblPathTotal.Text = "Total"
        Me.lblPathTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRcvTdm
        '
        Me.lblRcvTdm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvTdm.Location = New System.Drawing.Point(133, 22)
        Me.lblRcvTdm.Name = "lblRcvTdm"
        Me.lblRcvTdm.Size = New System.Drawing.Size(52, 18)
        Me.lblRcvTdm.TabIndex = 315
        Me.lblRcvTdm.Text = "TDM#"
        Me.lblRcvTdm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'valrevexGbeLine
        '
        Me.Controls.Add(Me.lblRcvTdm)
        Me.Controls.Add(Me.lblPathTotal)
        Me.Controls.Add(Me.lblRcvPaths)
        Me.Controls.Add(Me.lblSlot24)
        Me.Controls.Add(Me.lblSlot23)
        Me.Controls.Add(Me.lblSlot22)
        Me.Controls.Add(Me.lblSlot21)
        Me.Controls.Add(Me.lblSlot20)
        Me.Controls.Add(Me.lblSlot19)
        Me.Controls.Add(Me.lblSlot18)
        Me.Controls.Add(Me.lblSlot17)
        Me.Controls.Add(Me.lblSlot16)
        Me.Controls.Add(Me.lblSlot15)
        Me.Controls.Add(Me.lblSlot14)
        Me.Controls.Add(Me.lblSlot13)
        Me.Controls.Add(Me.lblSlot12)
        Me.Controls.Add(Me.lblSlot11)
        Me.Controls.Add(Me.lblSlot10)
        Me.Controls.Add(Me.lblSlot9)
        Me.Controls.Add(Me.SpeSlot)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblSlot8)
        Me.Controls.Add(Me.lblSlot7)
        Me.Controls.Add(Me.lblSlot6)
        Me.Controls.Add(Me.lblSlot5)
        Me.Controls.Add(Me.lblSlot4)
        Me.Controls.Add(Me.lblSlot3)
        Me.Controls.Add(Me.lblSlot2)
        Me.Controls.Add(Me.cmdIncH4)
        Me.Controls.Add(Me.lblTestL)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblPathId)
        Me.Controls.Add(Me.lblSlot1)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.lblSlotStatus)
        Me.Controls.Add(Me.lblRcvH4)
        Me.Controls.Add(Me.lblLocBer)
        Me.Controls.Add(Me.lblLocCv)
        Me.Controls.Add(Me.lblFarBer)
        Me.Controls.Add(Me.lblFarCv)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "valrevexGbeLine"
        Me.Size = New System.Drawing.Size(599, 432)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTestL As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblPathId As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblSlotStatus As System.Windows.Forms.Label
    Friend WithEvents lblRcvPaths As System.Windows.Forms.Label
    Friend WithEvents lblRcvH4 As System.Windows.Forms.Label
    Friend WithEvents lblLocBer As System.Windows.Forms.Label
    Friend WithEvents lblLocCv As System.Windows.Forms.Label
    Friend WithEvents lblFarBer As System.Windows.Forms.Label
    Friend WithEvents lblFarCv As System.Windows.Forms.Label
    Friend WithEvents lblSlot1 As System.Windows.Forms.Label
    Friend WithEvents lblSlot2 As System.Windows.Forms.Label
    Friend WithEvents lblSlot3 As System.Windows.Forms.Label
    Friend WithEvents lblSlot4 As System.Windows.Forms.Label
    Friend WithEvents lblSlot5 As System.Windows.Forms.Label
    Friend WithEvents lblSlot6 As System.Windows.Forms.Label
    Friend WithEvents cmdIncH4 As System.Windows.Forms.Button
    Friend WithEvents lblSlot7 As System.Windows.Forms.Label
    Friend WithEvents lblSlot8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSlot9 As System.Windows.Forms.Label
    Friend WithEvents lblSlot10 As System.Windows.Forms.Label
    Friend WithEvents lblSlot11 As System.Windows.Forms.Label
    Friend WithEvents lblSlot12 As System.Windows.Forms.Label
    Friend WithEvents lblSlot13 As System.Windows.Forms.Label
    Friend WithEvents lblSlot14 As System.Windows.Forms.Label
    Friend WithEvents lblSlot15 As System.Windows.Forms.Label
    Friend WithEvents lblSlot16 As System.Windows.Forms.Label
    Friend WithEvents lblSlot17 As System.Windows.Forms.Label
    Friend WithEvents lblSlot18 As System.Windows.Forms.Label
    Friend WithEvents lblSlot19 As System.Windows.Forms.Label
    Friend WithEvents lblSlot20 As System.Windows.Forms.Label
    Friend WithEvents lblSlot21 As System.Windows.Forms.Label
    Friend WithEvents lblSlot22 As System.Windows.Forms.Label
    Friend WithEvents lblSlot23 As System.Windows.Forms.Label
    Friend WithEvents lblSlot24 As System.Windows.Forms.Label
    Friend WithEvents lblPathTotal As System.Windows.Forms.Label
    Friend WithEvents lblRcvTdm As System.Windows.Forms.Label
    Friend WithEvents SpeSlot As System.Windows.Forms.Label
End Class
