Partial Class PMACSextload
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()

        'Line73
        '
        Me.Line73.Size = New System.Drawing.Size(48, 2)
        Me.Line73.TabIndex = 516

        Me.Line72.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line72.Location = New System.Drawing.Point(704, 296)
        Me.Line72.Name = "Line72"
        Me.Line72.Size = New System.Drawing.Size(64, 2)
        Me.Line72.TabIndex = 517

        Me.Line71.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line71.Location = New System.Drawing.Point(1032, 208)
        Me.Line71.Name = "Line71"
        Me.Line71.Size = New System.Drawing.Size(72, 2)
        Me.Line71.TabIndex = 518

        Me.Line70.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line70.Location = New System.Drawing.Point(904, 208)
        Me.Line70.Name = "Line70"
        Me.Line70.Size = New System.Drawing.Size(112, 2)
        Me.Line70.TabIndex = 519

        Me.Line69.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line69.Location = New System.Drawing.Point(840, 208)
        Me.Line69.Name = "Line69"
        Me.Line69.Size = New System.Drawing.Size(48, 2)
        Me.Line69.TabIndex = 520

        Me.Line68.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line68.Location = New System.Drawing.Point(704, 208)
        Me.Line68.Name = "Line68"
        Me.Line68.Size = New System.Drawing.Size(64, 2)
        Me.Line68.TabIndex = 521

        Me.Line67.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line67.Location = New System.Drawing.Point(1032, 120)
        Me.Line67.Name = "Line67"
        Me.Line67.Size = New System.Drawing.Size(72, 2)
        Me.Line67.TabIndex = 522

        Me.Line66.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line66.Location = New System.Drawing.Point(904, 120)
        Me.Line66.Name = "Line66"
        Me.Line66.Size = New System.Drawing.Size(112, 2)
        Me.Line66.TabIndex = 523

        Me.Line65.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line65.Location = New System.Drawing.Point(840, 120)
        Me.Line65.Name = "Line65"
        Me.Line65.Size = New System.Drawing.Size(48, 2)
        Me.Line65.TabIndex = 524

        Me.Line64.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line64.Location = New System.Drawing.Point(704, 120)
        Me.Line64.Name = "Line64"
        Me.Line64.Size = New System.Drawing.Size(64, 2)
        Me.Line64.TabIndex = 525

        Me.Line63.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line63.Location = New System.Drawing.Point(704, 120)
        Me.Line63.Name = "Line63"
        Me.Line63.Size = New System.Drawing.Size(2, 616)
        Me.Line63.TabIndex = 526

        Me.Line62.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line62.Location = New System.Drawing.Point(600, 456)
        Me.Line62.Name = "Line62"
        Me.Line62.Size = New System.Drawing.Size(104, 2)
        Me.Line62.TabIndex = 527

        Me.Line61.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line61.Location = New System.Drawing.Point(640, 440)
        Me.Line61.Name = "Line61"
        Me.Line61.Size = New System.Drawing.Size(2, 16)
        Me.Line61.TabIndex = 528

        Me.Line60.BackColor = System.Drawing.Color.Red
        Me.Line60.Location = New System.Drawing.Point(1032, 696)
        Me.Line60.Name = "Line60"
        Me.Line60.Size = New System.Drawing.Size(72, 2)
        Me.Line60.TabIndex = 529

        Me.Line59.BackColor = System.Drawing.Color.Red
        Me.Line59.Location = New System.Drawing.Point(904, 696)
        Me.Line59.Name = "Line59"
        Me.Line59.Size = New System.Drawing.Size(112, 2)
        Me.Line59.TabIndex = 530

        Me.Line58.BackColor = System.Drawing.Color.Red
        Me.Line58.Location = New System.Drawing.Point(840, 696)
        Me.Line58.Name = "Line58"
        Me.Line58.Size = New System.Drawing.Size(48, 2)
        Me.Line58.TabIndex = 531

        Me.Line57.BackColor = System.Drawing.Color.Red
        Me.Line57.Location = New System.Drawing.Point(744, 696)
        Me.Line57.Name = "Line57"
        Me.Line57.Size = New System.Drawing.Size(24, 1)
        Me.Line57.TabIndex = 532

        Me.Line56.BackColor = System.Drawing.Color.Red
        Me.Line56.Location = New System.Drawing.Point(1032, 608)
        Me.Line56.Name = "Line56"
        Me.Line56.Size = New System.Drawing.Size(72, 2)
        Me.Line56.TabIndex = 533

        Me.Line55.BackColor = System.Drawing.Color.Red
        Me.Line55.Location = New System.Drawing.Point(904, 608)
        Me.Line55.Name = "Line55"
        Me.Line55.Size = New System.Drawing.Size(112, 2)
        Me.Line55.TabIndex = 534

        Me.Line54.BackColor = System.Drawing.Color.Red
        Me.Line54.Location = New System.Drawing.Point(840, 608)
        Me.Line54.Name = "Line54"
        Me.Line54.Size = New System.Drawing.Size(48, 2)
        Me.Line54.TabIndex = 535

        Me.Line53.BackColor = System.Drawing.Color.Red
        Me.Line53.Location = New System.Drawing.Point(744, 608)
        Me.Line53.Name = "Line53"
        Me.Line53.Size = New System.Drawing.Size(24, 2)
        Me.Line53.TabIndex = 536

        Me.Line52.BackColor = System.Drawing.Color.Red
        Me.Line52.Location = New System.Drawing.Point(1032, 344)
        Me.Line52.Name = "Line52"
        Me.Line52.Size = New System.Drawing.Size(72, 2)
        Me.Line52.TabIndex = 537

        Me.Line51.BackColor = System.Drawing.Color.Red
        Me.Line51.Location = New System.Drawing.Point(904, 344)
        Me.Line51.Name = "Line51"
        Me.Line51.Size = New System.Drawing.Size(112, 2)
        Me.Line51.TabIndex = 538

        Me.Line50.BackColor = System.Drawing.Color.Red
        Me.Line50.Location = New System.Drawing.Point(840, 344)
        Me.Line50.Name = "Line50"
        Me.Line50.Size = New System.Drawing.Size(48, 2)
        Me.Line50.TabIndex = 539

        Me.Line49.BackColor = System.Drawing.Color.Red
        Me.Line49.Location = New System.Drawing.Point(744, 344)
        Me.Line49.Name = "Line49"
        Me.Line49.Size = New System.Drawing.Size(24, 2)
        Me.Line49.TabIndex = 540

        Me.Line48.BackColor = System.Drawing.Color.Red
        Me.Line48.Location = New System.Drawing.Point(1032, 432)
        Me.Line48.Name = "Line48"
        Me.Line48.Size = New System.Drawing.Size(72, 2)
        Me.Line48.TabIndex = 541

        Me.Line47.BackColor = System.Drawing.Color.Red
        Me.Line47.Location = New System.Drawing.Point(904, 432)
        Me.Line47.Name = "Line47"
        Me.Line47.Size = New System.Drawing.Size(112, 2)
        Me.Line47.TabIndex = 542

        Me.Line46.BackColor = System.Drawing.Color.Red
        Me.Line46.Location = New System.Drawing.Point(840, 432)
        Me.Line46.Name = "Line46"
        Me.Line46.Size = New System.Drawing.Size(48, 2)
        Me.Line46.TabIndex = 543

        Me.Line45.BackColor = System.Drawing.Color.Red
        Me.Line45.Location = New System.Drawing.Point(744, 432)
        Me.Line45.Name = "Line45"
        Me.Line45.Size = New System.Drawing.Size(24, 2)
        Me.Line45.TabIndex = 544

        Me.Line44.BackColor = System.Drawing.Color.Red
        Me.Line44.Location = New System.Drawing.Point(1032, 520)
        Me.Line44.Name = "Line44"
        Me.Line44.Size = New System.Drawing.Size(72, 2)
        Me.Line44.TabIndex = 545

        Me.Line43.BackColor = System.Drawing.Color.Red
        Me.Line43.Location = New System.Drawing.Point(904, 520)
        Me.Line43.Name = "Line43"
        Me.Line43.Size = New System.Drawing.Size(112, 2)
        Me.Line43.TabIndex = 546

        Me.Line42.BackColor = System.Drawing.Color.Red
        Me.Line42.Location = New System.Drawing.Point(840, 520)
        Me.Line42.Name = "Line42"
        Me.Line42.Size = New System.Drawing.Size(48, 2)
        Me.Line42.TabIndex = 547

        Me.Line41.BackColor = System.Drawing.Color.Red
        Me.Line41.Location = New System.Drawing.Point(744, 520)
        Me.Line41.Name = "Line41"
        Me.Line41.Size = New System.Drawing.Size(24, 2)
        Me.Line41.TabIndex = 548

        Me.Line40.BackColor = System.Drawing.Color.Red
        Me.Line40.Location = New System.Drawing.Point(1032, 256)
        Me.Line40.Name = "Line40"
        Me.Line40.Size = New System.Drawing.Size(72, 2)
        Me.Line40.TabIndex = 549

        Me.Line39.BackColor = System.Drawing.Color.Red
        Me.Line39.Location = New System.Drawing.Point(904, 256)
        Me.Line39.Name = "Line39"
        Me.Line39.Size = New System.Drawing.Size(112, 2)
        Me.Line39.TabIndex = 550

        Me.Line38.BackColor = System.Drawing.Color.Red
        Me.Line38.Location = New System.Drawing.Point(840, 256)
        Me.Line38.Name = "Line38"
        Me.Line38.Size = New System.Drawing.Size(48, 2)
        Me.Line38.TabIndex = 551

        Me.Line37.BackColor = System.Drawing.Color.Red
        Me.Line37.Location = New System.Drawing.Point(744, 256)
        Me.Line37.Name = "Line37"
        Me.Line37.Size = New System.Drawing.Size(24, 2)
        Me.Line37.TabIndex = 552

        Me.Line36.BackColor = System.Drawing.Color.Red
        Me.Line36.Location = New System.Drawing.Point(1032, 168)
        Me.Line36.Name = "Line36"
        Me.Line36.Size = New System.Drawing.Size(72, 2)
        Me.Line36.TabIndex = 553

        Me.Line35.BackColor = System.Drawing.Color.Red
        Me.Line35.Location = New System.Drawing.Point(904, 168)
        Me.Line35.Name = "Line35"
        Me.Line35.Size = New System.Drawing.Size(112, 2)
        Me.Line35.TabIndex = 554

        Me.Line34.BackColor = System.Drawing.Color.Red
        Me.Line34.Location = New System.Drawing.Point(840, 168)
        Me.Line34.Name = "Line34"
        Me.Line34.Size = New System.Drawing.Size(48, 2)
        Me.Line34.TabIndex = 555

        Me.Line33.BackColor = System.Drawing.Color.Red
        Me.Line33.Location = New System.Drawing.Point(744, 168)
        Me.Line33.Name = "Line33"
        Me.Line33.Size = New System.Drawing.Size(24, 2)
        Me.Line33.TabIndex = 556

        Me.Line30.BackColor = System.Drawing.Color.Red
        Me.Line30.Location = New System.Drawing.Point(744, 80)
        Me.Line30.Name = "Line30"
        Me.Line30.Size = New System.Drawing.Size(24, 2)
        Me.Line30.TabIndex = 557

        Me.Line29.BackColor = System.Drawing.Color.Red
        Me.Line29.Location = New System.Drawing.Point(1032, 80)
        Me.Line29.Name = "Line29"
        Me.Line29.Size = New System.Drawing.Size(72, 2)
        Me.Line29.TabIndex = 558

        Me.Line28.BackColor = System.Drawing.Color.Red
        Me.Line28.Location = New System.Drawing.Point(904, 80)
        Me.Line28.Name = "Line28"
        Me.Line28.Size = New System.Drawing.Size(112, 2)
        Me.Line28.TabIndex = 559

        Me.Line27.BackColor = System.Drawing.Color.Red
        Me.Line27.Location = New System.Drawing.Point(840, 80)
        Me.Line27.Name = "Line27"
        Me.Line27.Size = New System.Drawing.Size(48, 2)
        Me.Line27.TabIndex = 560

        Me.Line26.BackColor = System.Drawing.Color.Red
        Me.Line26.Location = New System.Drawing.Point(592, 112)
        Me.Line26.Name = "Line26"
        Me.Line26.Size = New System.Drawing.Size(152, 2)
        Me.Line26.TabIndex = 561

        Me.Line25.BackColor = System.Drawing.Color.Red
        Me.Line25.Location = New System.Drawing.Point(640, 96)
        Me.Line25.Name = "Line25"
        Me.Line25.Size = New System.Drawing.Size(2, 16)
        Me.Line25.TabIndex = 562

        Me.Line23.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line23.Location = New System.Drawing.Point(488, 456)
        Me.Line23.Name = "Line23"
        Me.Line23.Size = New System.Drawing.Size(32, 2)
        Me.Line23.TabIndex = 564

        Me.Line22.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line22.Location = New System.Drawing.Point(482, 432)
        Me.Line22.Name = "Line22"
        Me.Line22.Size = New System.Drawing.Size(2, 24)
        Me.Line22.TabIndex = 565

        Me.Line21.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Line21.Location = New System.Drawing.Point(392, 456)
        Me.Line21.Name = "Line21"
        Me.Line21.Size = New System.Drawing.Size(96, 2)
        Me.Line21.TabIndex = 566

        Me.Line20.BackColor = System.Drawing.Color.Red
        Me.Line20.Location = New System.Drawing.Point(240, 456)
        Me.Line20.Name = "Line20"
        Me.Line20.Size = New System.Drawing.Size(80, 2)
        Me.Line20.TabIndex = 567

        Me.Line19.BackColor = System.Drawing.Color.Red
        Me.Line19.Location = New System.Drawing.Point(240, 392)
        Me.Line19.Name = "Line19"
        Me.Line19.Size = New System.Drawing.Size(2, 64)
        Me.Line19.TabIndex = 568

        Me.Line18.BackColor = System.Drawing.Color.Red
        Me.Line18.Location = New System.Drawing.Point(240, 392)
        Me.Line18.Name = "Line18"
        Me.Line18.Size = New System.Drawing.Size(360, 2)
        Me.Line18.TabIndex = 569

        Me.Line17.BackColor = System.Drawing.Color.Red
        Me.Line17.Location = New System.Drawing.Point(600, 112)
        Me.Line17.Name = "Line17"
        Me.Line17.Size = New System.Drawing.Size(2, 280)
        Me.Line17.TabIndex = 570

        Me.Line14.BackColor = System.Drawing.Color.Red
        Me.Line14.Location = New System.Drawing.Point(488, 88)
        Me.Line14.Name = "Line14"
        Me.Line14.Size = New System.Drawing.Size(2, 24)
        Me.Line14.TabIndex = 572

        Me.Line15.BackColor = System.Drawing.Color.Red
        Me.Line15.Location = New System.Drawing.Point(464, 112)
        Me.Line15.Name = "Line15"
        Me.Line15.Size = New System.Drawing.Size(48, 3)
        Me.Line15.TabIndex = 573

        Me.Line13.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line13.Location = New System.Drawing.Point(472, 112)
        Me.Line13.Name = "Line13"
        Me.Line13.Size = New System.Drawing.Size(16, 1)
        Me.Line13.TabIndex = 574

        Me.Line3.BackColor = System.Drawing.Color.Red
        Me.Line3.Location = New System.Drawing.Point(264, 136)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(2, 40)
        Me.Line3.TabIndex = 575

        Me.Line5.BackColor = System.Drawing.Color.Red
        Me.Line5.Location = New System.Drawing.Point(256, 176)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(24, 3)
        Me.Line5.TabIndex = 576

        Me.Line4.BackColor = System.Drawing.Color.Red
        Me.Line4.Location = New System.Drawing.Point(168, 176)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(24, 3)
        Me.Line4.TabIndex = 577

        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOpen, Me.mnuReload, Me.mnuDefault})
        '
        'mnuOpen
        '
        Me.mnuOpen.Index = 0
        Me.mnuOpen.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAlarm})
        Me.mnuOpen.Text = "Open"
        '
        'mnuAlarm
        '
        Me.mnuAlarm.Index = 0
        Me.mnuAlarm.Text = "Operations Log"
        '
        'mnuReload
        '
        Me.mnuReload.Index = 1
        Me.mnuReload.Text = "Reload"
        '
        'mnuDefault
        '
        Me.mnuDefault.Index = 2
        Me.mnuDefault.Text = "Disconnect all loads"
        '
        'Line8
        '
        Me.Line8.BackColor = System.Drawing.Color.Transparent
        Me.Line8.BorderColor1 = System.Drawing.Color.Red
        Me.Line8.BorderWidth = 3
        Me.Line8.Filled = True
        Me.Line8.LineAngleType = VBTrain.GraphicalObjects.Shape.LineAngleEnum.vbAngleLines
        Me.Line8.Location = New System.Drawing.Point(424, 111)
        Me.Line8.Name = "Line8"
        Me.Line8.ShapeType = VBTrain.GraphicalObjects.Shape.VbShapeEnum.Rectangle
        Me.Line8.Size = New System.Drawing.Size(44, 4)
        Me.Line8.TabIndex = 578
        Me.Line8.TabStop = False
        Me.Line8.Text = "Shape1"
        '
        'Line11
        '
        Me.Line11.BackColor = System.Drawing.Color.Transparent
        Me.Line11.BorderColor1 = System.Drawing.Color.Red
        Me.Line11.BorderWidth = 3
        Me.Line11.LineAngleType = VBTrain.GraphicalObjects.Shape.LineAngleEnum.vbAngleLines
        Me.Line11.Location = New System.Drawing.Point(424, 232)
        Me.Line11.Name = "Line11"
        Me.Line11.ShapeType = VBTrain.GraphicalObjects.Shape.VbShapeEnum.Rectangle
        Me.Line11.Size = New System.Drawing.Size(44, 4)
        Me.Line11.TabIndex = 579
        Me.Line11.TabStop = False
        Me.Line11.Text = "Shape5"
        '
        'Line7
        '
        Me.Line7.BackColor = System.Drawing.Color.Transparent
        Me.Line7.BorderColor1 = System.Drawing.Color.Red
        Me.Line7.BorderWidth = 3
        Me.Line7.LineAngleType = VBTrain.GraphicalObjects.Shape.LineAngleEnum.vbAngleLines
        Me.Line7.Location = New System.Drawing.Point(311, 111)
        Me.Line7.Name = "Line7"
        Me.Line7.ShapeType = VBTrain.GraphicalObjects.Shape.VbShapeEnum.Rectangle
        Me.Line7.Size = New System.Drawing.Size(43, 4)
        Me.Line7.TabIndex = 580
        Me.Line7.TabStop = False
        Me.Line7.Text = "Shape6"
        '
        'Line10
        '
        Me.Line10.BackColor = System.Drawing.Color.Transparent
        Me.Line10.BorderColor1 = System.Drawing.Color.Red
        Me.Line10.BorderWidth = 3
        Me.Line10.LineAngleType = VBTrain.GraphicalObjects.Shape.LineAngleEnum.vbAngleLines
        Me.Line10.Location = New System.Drawing.Point(311, 232)
        Me.Line10.Name = "Line10"
        Me.Line10.ShapeType = VBTrain.GraphicalObjects.Shape.VbShapeEnum.Rectangle
        Me.Line10.Size = New System.Drawing.Size(43, 4)
        Me.Line10.TabIndex = 581
        Me.Line10.TabStop = False
        Me.Line10.Text = "Shape7"
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.Color.Transparent
        Me.Line9.BorderColor1 = System.Drawing.Color.Red
        Me.Line9.BorderWidth = 3
        Me.Line9.LineAngleType = VBTrain.GraphicalObjects.Shape.LineAngleEnum.vbAngleFilledPoly
        Me.Line9.Location = New System.Drawing.Point(311, 208)
        Me.Line9.Name = "Line9"
        Me.Line9.ShapeType = VBTrain.GraphicalObjects.Shape.VbShapeEnum.Rectangle
        Me.Line9.Size = New System.Drawing.Size(4, 27)
        Me.Line9.TabIndex = 582
        Me.Line9.TabStop = False
        Me.Line9.Text = "Shape8"
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.Color.Transparent
        Me.Line6.BorderColor1 = System.Drawing.Color.Red
        Me.Line6.BorderWidth = 3
        Me.Line6.LineAngleType = VBTrain.GraphicalObjects.Shape.LineAngleEnum.vbAngleFilledPoly
        Me.Line6.Location = New System.Drawing.Point(311, 111)
        Me.Line6.Name = "Line6"
        Me.Line6.ShapeType = VBTrain.GraphicalObjects.Shape.VbShapeEnum.Rectangle
        Me.Line6.Size = New System.Drawing.Size(4, 34)
        Me.Line6.TabIndex = 583
        Me.Line6.TabStop = False
        Me.Line6.Text = "Shape9"
        '
        'Line12
        '
        Me.Line12.BackColor = System.Drawing.Color.Transparent
        Me.Line12.BorderColor1 = System.Drawing.Color.Red
        Me.Line12.BorderWidth = 3
        Me.Line12.LineAngleType = VBTrain.GraphicalObjects.Shape.LineAngleEnum.vbAngleFilledPoly
        Me.Line12.Location = New System.Drawing.Point(464, 111)
        Me.Line12.Name = "Line12"
        Me.Line12.ShapeType = VBTrain.GraphicalObjects.Shape.VbShapeEnum.Rectangle
        Me.Line12.Size = New System.Drawing.Size(4, 125)
        Me.Line12.TabIndex = 584
        Me.Line12.TabStop = False
        Me.Line12.Text = "Shape10"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(255, Byte))
        Me.Label14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 48)
        Me.Label14.TabIndex = 585
        Me.Label14.Text = "Shore Station"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Yellow
        Me.Label15.Location = New System.Drawing.Point(472, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 32)
        Me.Label15.TabIndex = 586
        Me.Label15.Text = "400V Bus"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Yellow
        Me.Label16.Location = New System.Drawing.Point(400, 472)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 32)
        Me.Label16.TabIndex = 587
        Me.Label16.Text = "48V Bus"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShoreCurrMV
        '
        Me.ShoreCurrMV.AcceptsReturn = True
        Me.ShoreCurrMV.AutoSize = False
        Me.ShoreCurrMV.BackColor = System.Drawing.SystemColors.Window
        Me.ShoreCurrMV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShoreCurrMV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoreCurrMV.ForeColor = System.Drawing.Color.Black
        Me.ShoreCurrMV.Location = New System.Drawing.Point(104, 160)
        Me.ShoreCurrMV.MaxLength = 0
        Me.ShoreCurrMV.Name = "ShoreCurrMV"
        Me.ShoreCurrMV.ReadOnly = True
        Me.ShoreCurrMV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShoreCurrMV.Size = New System.Drawing.Size(65, 32)
        Me.ShoreCurrMV.TabIndex = 588
        Me.ShoreCurrMV.Text = "Current"
        Me.ShoreCurrMV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(80, 176)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 3)
        Me.Label17.TabIndex = 589
        '
        'ShoreVoltMV
        '
        Me.ShoreVoltMV.AcceptsReturn = True
        Me.ShoreVoltMV.AutoSize = False
        Me.ShoreVoltMV.BackColor = System.Drawing.SystemColors.Window
        Me.ShoreVoltMV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ShoreVoltMV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoreVoltMV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ShoreVoltMV.Location = New System.Drawing.Point(56, 112)
        Me.ShoreVoltMV.MaxLength = 0
        Me.ShoreVoltMV.Name = "ShoreVoltMV"
        Me.ShoreVoltMV.ReadOnly = True
        Me.ShoreVoltMV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShoreVoltMV.Size = New System.Drawing.Size(80, 25)
        Me.ShoreVoltMV.TabIndex = 590
        Me.ShoreVoltMV.Text = "Voltage"
        Me.ShoreVoltMV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(96, 136)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(2, 40)
        Me.Label18.TabIndex = 591
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(472, 184)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 32)
        Me.Label19.TabIndex = 592
        Me.Label19.Text = "Bus Power:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ext400VBusPower
        '
        Me.Ext400VBusPower.BackColor = System.Drawing.Color.Transparent
        Me.Ext400VBusPower.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ext400VBusPower.ForeColor = System.Drawing.Color.Yellow
        Me.Ext400VBusPower.Location = New System.Drawing.Point(472, 216)
        Me.Ext400VBusPower.Name = "Ext400VBusPower"
        Me.Ext400VBusPower.Size = New System.Drawing.Size(128, 32)
        Me.Ext400VBusPower.TabIndex = 593
        Me.Ext400VBusPower.Text = "Power"
        Me.Ext400VBusPower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(336, 512)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(136, 32)
        Me.Label20.TabIndex = 594
        Me.Label20.Text = "Bus Power:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ext48VBusPower
        '
        Me.Ext48VBusPower.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ext48VBusPower.ForeColor = System.Drawing.Color.Yellow
        Me.Ext48VBusPower.Location = New System.Drawing.Point(472, 512)
        Me.Ext48VBusPower.Name = "Ext48VBusPower"
        Me.Ext48VBusPower.Size = New System.Drawing.Size(120, 32)
        Me.Ext48VBusPower.TabIndex = 595
        Me.Ext48VBusPower.Text = "Power"
        Me.Ext48VBusPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTime
        '
        Me.DateTime.BackColor = System.Drawing.Color.Black
        Me.DateTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.DateTime.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.ForeColor = System.Drawing.Color.Yellow
        Me.DateTime.Location = New System.Drawing.Point(8, 8)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTime.Size = New System.Drawing.Size(464, 33)
        Me.DateTime.TabIndex = 596
        Me.DateTime.Text = "Date"
        Me.DateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(480, 48)
        Me.Label21.TabIndex = 597
        '
        'PMACSextload
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1284, 981)
        Me.Controls.Add(Me._LoadConfig_0)
        Me.Controls.Add(Me._LoadConfig_1)
        Me.Controls.Add(Me._LoadConfig_2)
        Me.Controls.Add(Me._LoadConfig_3)
        Me.Controls.Add(Me._LoadConfig_4)
        Me.Controls.Add(Me._LoadConfig_5)
        Me.Controls.Add(Me._LoadConfig_6)
        Me.Controls.Add(Me._LoadConfig_7)
        Me.Controls.Add(Me.DateTime)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Ext48VBusPower)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Ext400VBusPower)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.ShoreVoltMV)
        Me.Controls.Add(Me.ShoreCurrMV)
        Me.Controls.Add(Me.GFLow400)
        Me.Controls.Add(Me.GFHigh400)
        Me.Controls.Add(Me.GFLow48)
        Me.Controls.Add(Me.GFHigh48)
        Me.Controls.Add(Me._Load_48I_7)
        Me.Controls.Add(Me._Load_48I_6)
        Me.Controls.Add(Me._Load_48I_5)
        Me.Controls.Add(Me._Load_48I_4)
        Me.Controls.Add(Me._Load_48I_3)
        Me.Controls.Add(Me._Load_48I_2)
        Me.Controls.Add(Me._Load_48I_1)
        Me.Controls.Add(Me._Load_48I_0)
        Me.Controls.Add(Me._Load_400I_7)
        Me.Controls.Add(Me._Load_400I_6)
        Me.Controls.Add(Me._Load_400I_3)
        Me.Controls.Add(Me._Load_400I_4)
        Me.Controls.Add(Me._Load_400I_5)
        Me.Controls.Add(Me._Load_400I_2)
        Me.Controls.Add(Me._Load_400I_1)
        Me.Controls.Add(Me._Load_400I_0)
        Me.Controls.Add(Me.I_48)
        Me.Controls.Add(Me.V_48)
        Me.Controls.Add(Me.I_400)
        Me.Controls.Add(Me.V_400)
        Me.Controls.Add(Me.SciVoltMV)
        Me.Controls.Add(Me.SciCurrMV)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.GFSetpoint48)
        Me.Controls.Add(Me.GFSetpoint400)
        Me.Controls.Add(Me.Line12)
        Me.Controls.Add(Me.Line6)
        Me.Controls.Add(Me.Line9)
        Me.Controls.Add(Me.Line10)
        Me.Controls.Add(Me.Line7)
        Me.Controls.Add(Me.Line11)
        Me.Controls.Add(Me.Line8)
        Me.Controls.Add(Me.GFSet48)
        Me.Controls.Add(Me.GFSet400)
        Me.Controls.Add(Me._Load_7)
        Me.Controls.Add(Me._Load_6)
        Me.Controls.Add(Me._Load_5)
        Me.Controls.Add(Me._Load_4)
        Me.Controls.Add(Me._Load_3)
        Me.Controls.Add(Me._Load_2)
        Me.Controls.Add(Me._Load_1)
        Me.Controls.Add(Me.ConverterSwitch)
        Me.Controls.Add(Me._Load_0)
        Me.Controls.Add(Me.LVConverter)
        Me.Controls.Add(Me.MVConverterA)
        Me.Controls.Add(Me.MVConverterB)
        Me.Controls.Add(Me.cdl)
        Me.Controls.Add(Me.ConC)
        Me.Controls.Add(Me.ConB)
        Me.Controls.Add(Me.ConA)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Line31)
        Me.Controls.Add(Me._Load_48Deadface_7)
        Me.Controls.Add(Me._Load_48Deadface_6)
        Me.Controls.Add(Me._Load_48Deadface_5)
        Me.Controls.Add(Me._Load_48Deadface_4)
        Me.Controls.Add(Me._Load_48Deadface_3)
        Me.Controls.Add(Me._Load_48Deadface_2)
        Me.Controls.Add(Me._Load_48Deadface_1)
        Me.Controls.Add(Me._Load_48Deadface_0)
        Me.Controls.Add(Me._Load_400Deadface_7)
        Me.Controls.Add(Me._Load_400Deadface_6)
        Me.Controls.Add(Me._Load_400Deadface_5)
        Me.Controls.Add(Me._Load_400Deadface_4)
        Me.Controls.Add(Me._Load_400Deadface_3)
        Me.Controls.Add(Me._Load_400Deadface_2)
        Me.Controls.Add(Me._Load_400Deadface_1)
        Me.Controls.Add(Me._Load_400Deadface_0)
        Me.Controls.Add(Me._Load_48Switch_7)
        Me.Controls.Add(Me._Load_48Switch_6)

    End Sub
End Class
