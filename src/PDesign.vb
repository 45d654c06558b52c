''' <summary>
''' Fills a shared collection with 120 comma-separated frame records, numbered 0 to 119, for a
''' step-by-step Part Design walkthrough, with one record per picture or video. LoadPDesignClock
''' adds every record through StuffPDesign. StuffPDesign writes each string at the slot named by
''' PdesignClockCnt and then advances that counter, so call order alone fixes each record's
''' position. A record's leading number equals its slot index only when the counter is 0 before
''' loading starts. Nothing here reads the records back; they are only written as text.
''' </summary>
Module PDesign
#Region "Part Design Clock"
    ''' <summary>
    ''' Appends one record by storing the string at index PdesignClockCnt and then raising the
    ''' counter by one, so the next call fills the following slot. The assignment does not grow the
    ''' collection, so every index the loader reaches must already exist; starting from 0, that
    ''' means indices 0 through 119. Swapping the two statements would leave the first slot empty
    ''' and shift every record up by one.
    ''' </summary>
    Private Sub StuffPDesign(ByVal Record As String)
        PDesignClock(PdesignClockCnt) = Record
        PdesignClockCnt += 1
    End Sub

    ''' <summary>
    ''' Adds the records strictly in numeric order. It never resets PdesignClockCnt, so a second
    ''' call appends another full copy after the first 120 records instead of replacing them, and
    ''' the leading numbers would then no longer match the slot indices. Inserting a new step means
    ''' renumbering every record after it so that number and position stay equal.
    ''' </summary>
    Public Sub LoadPDesignClock()

        ' Records 0 to 2 are the opening frames: a start picture, a video and a second picture.
        ' All three use the Page target and the pair 501,396. They are identical to the opening
        ' three records of the Sketch sequence.
        StuffPDesign("0,Pic,Start.jpg,LC,Page,501,396,,LC anywhere to continue to the next frame,None,,")
        ' This is the only Vid record in the sequence, and its action is NONE rather than a click
        ' code. Its instruction points at a control shown at the end of the video.
        StuffPDesign("1,Vid,v01.mp4,NONE,Page,501,396,,LC on the Start Simulation at the end of the Video,None,,")
        StuffPDesign("2,Pic,Start Simulation.jpg,LC,Page,501,396,,LC anywhere to continue to the next frame,None,,")

        ' Every record uses this field order: number, media type, file name, action code, target
        ' kind, two integers, optional typed value, instruction text, None, then two empty fields.
        ' Here the file is p105.png, the action is LC, the target is Page, the integers are 834
        ' and 309, and the typed value is empty. Because commas separate the fields, a comma
        ' placed inside an instruction would push every later field one position to the right.
        StuffPDesign("3,Pic,p105.png,LC,Page,834,309,,LC anywhere to continue,None,,")
        StuffPDesign("4,Pic,p110.png,LC,Mouse,489,418,,LC on the XY plane,None,,")
        StuffPDesign("5,Pic,p115.png,LC,Mouse,980,208,,LC on the Sketch Icon,None,,")
        StuffPDesign("6,Pic,p120.png,LC,Mouse,980,454,,LC on the Circle Icon,None,,")
        StuffPDesign("7,Pic,p125.png,LC,Mouse,479,409,,LC on the point 0 0,None,,")
        StuffPDesign("8,Pic,p130.png,LC,Mouse,585,409,,LC on the point 0 1 5 to make a 3 inch circle,None,,")
        StuffPDesign("9,Pic,p135.png,LC,Mouse,980,146,,LC on the Exit Workbench Icon,None,,")
        StuffPDesign("10,Pic,p140.png,LC,Mouse,981,255,,LC on the Pad Icon,None,,")
        ' Steps that enter a value come in pairs. First, a Word record clicks the textbox and has
        ' an empty typed field. Then an OK record carries the value in its eighth field. Records
        ' 23 and 24 pair this way with .25, as records 11 and 12 do with 4 and records 57 and 58
        ' do with .25.
        StuffPDesign("11,Pic,p145.png,LC,Word,784,449,,LC in the textbox,None,,")
        StuffPDesign("12,Pic,p150.png,LC,OK,735,697,4,Type in 4 and LC on the OK button,None,,")

        StuffPDesign("13,Pic,p155.png,LC,Mouse,978,622,,LC on the Draft Icon,None,,")
        StuffPDesign("14,Pic,p160.png,LC,Mouse,460,459,,LC on the cylinder side for the face to draft,None,,")
        StuffPDesign("15,Pic,p170.png,LC,OK,751,541,,LC in Neutral Element textbox,None,,")
        StuffPDesign("16,Pic,p175.png,LC,Mouse,481,299,,LC on the top face,None,,")
        StuffPDesign("17,Pic,p180.png,LC,OK,746,697,,LC on the OK button,None,,")
        ' DC appears in the action field here instead of the LC used by most records. Record 18 is
        ' the only DC step in this sequence.
        StuffPDesign("18,Pic,p185.png,DC,Mouse,485,443,,DC on the solid,None,,")
        StuffPDesign("19,Pic,p190.png,LC,Mouse,477,287,,LC on the Direction Icon,None,,")
        StuffPDesign("20,Pic,p195.png,LC,OK,744,695,,LC on the OK button,None,,")

        StuffPDesign("21,Pic,p200.png,LC,Mouse,981,652,,LC on the Shell Icon,None,,")
        StuffPDesign("22,Pic,p210.png,LC,Mouse,479,299,,LC on the top face,None,,")
        StuffPDesign("23,Pic,p215.png,LC,Word,746,527,,LC in the textbox,None,,")
        StuffPDesign("24,Pic,p220.png,LC,OK,831,695,.25,Type in .25 and click the OK button,None,,")

        StuffPDesign("25,Pic,p225.png,LC,Mouse,494,538,,LC on the YZ plane for our sketch to lie on,None,,")
        StuffPDesign("26,Pic,p230.png,LC,Mouse,980,209,,LC on the Sketch icon,None,,")
        StuffPDesign("27,Pic,p235.png,LC,Mouse,979,486,,LC on the Spline Icon,None,,")
        StuffPDesign("28,Pic,p240.png,LC,Mouse,563,340,,LC on the point 1.2 3.3,None,,")
        StuffPDesign("29,Pic,p245.png,LC,Mouse,623,324,,LC on the point 2 3.5,None,,")
        StuffPDesign("30,Pic,p250.png,LC,Mouse,649,431,,LC on the point 2.4 2,None,,")
        StuffPDesign("31,Pic,p255.png,LC,Mouse,551,504,,LC on the point 1 1,None,,")
        StuffPDesign("32,Pic,p260.png,LC,Mouse,982,487,,LC on Spline Icon to turn it off,None,,")
        StuffPDesign("33,Pic,p265.png,LC,Mouse,979,144,,LC on the Exit Workbench Icon,None,,")

        StuffPDesign("34,Pic,p270.png,LC,Mouse,980,110,,LC on the Part Design Icon,None,,")
        StuffPDesign("35,Pic,p271.png,LC,Mouse,796,514,,LC on the Generative Shape Workbench,None,,")
        StuffPDesign("36,Pic,p272.png,LC,Mouse,978,308,,LC on the Plane Icon,None,,")
        StuffPDesign("37,Pic,p275.png,LC,OK,746,697,,LC on the OK button,None,,")
        StuffPDesign("38,Pic,p280.png,LC,Mouse,663,431,,LC on the plane,None,,")
        StuffPDesign("39,Pic,p285.png,LC,Mouse,981,201,,LC on the Sketch Icon,None,,")
        StuffPDesign("40,Pic,p290.png,LC,Mouse,979,514,,LC on the Ellipse Icon,None,,")
        StuffPDesign("41,Pic,p300.png,LC,Mouse,498,570,,LC on the point 0 -2.2,None,,")
        StuffPDesign("42,Pic,p305.png,LC,Mouse,530,570,,LC on the point .4 -2.2 to define the major axis,None,,")
        StuffPDesign("43,Pic,p310.png,LC,Mouse,499,586,,LC on the point 0 -2.4 to define the minor axis,None,,")

        StuffPDesign("44,Pic,p315.png,LC,Mouse,980,142,,LC on the Exit Workbench Icon,None,,")
        StuffPDesign("45,Pic,p316.png,LC,Mouse,979,76,,LC on the Generative Shape Design Icon,None,,")
        StuffPDesign("46,Pic,p317.png,LC,Mouse,890,508,,LC on Part Design,None,,")
        StuffPDesign("47,Pic,p320.png,LC,Mouse,980,399,,LC on the Rib Icon,None,,")
        StuffPDesign("48,Pic,p322.png,LC,OK,647,452,,LC on the Ok Button,None,,")
        StuffPDesign("49,Pic,p325.png,LC,Mouse,620,363,,LC on the big curve to load it as our center curve,None,,")
        StuffPDesign("50,Pic,p330.png,LC,OK,743,695,,LC on the OK button,None,,")

        StuffPDesign("51,Pic,p335.png,LC,Mouse,837,752,,LC on the Dynamic Sectioning Icon,None,,")
        StuffPDesign("52,Pic,p340.png,LC,Mouse,494,546,,LC on the YZ Plane,None,,")
        StuffPDesign("53,Pic,p345.png,LC,Mouse,843,754,,LC on the Dynamic Sectioning Icon to deactivate it,None,,")
        ' ROTATE also appears at records 54 and 60. Like an ordinary click step, each of the three
        ' stores one picture and one pair of integers, and the drag itself is described only in
        ' the instruction text.
        StuffPDesign("54,Pic,p348.png,ROTATE,Mouse,487,268,,MH and RH and drag your mouse down,None,,")

        StuffPDesign("55,Pic,p350.png,LC,Mouse,981,681,,LC on the Thickness Icon,None,,")
        StuffPDesign("56,Pic,p355.png,LC,Mouse,476,388,,LC on the inside bottom face,None,,")
        StuffPDesign("57,Pic,p360.png,LC,Word,746,578,,LC in the textbox,None,,")
        StuffPDesign("58,Pic,p365.png,LC,OK,830,695,.25,Type in .25 and LC on the OK button,None,,")
        ' CENTER is used only here and at record 105. Both instructions describe centering the
        ' view on a clicked point.
        StuffPDesign("59,Pic,p370.png,CENTER,Mouse,480,415,,MC on the origin point to center it,None,,")
        StuffPDesign("60,Pic,p375.png,ROTATE,Mouse,479,139,,MH then RH and push your mouse up,None,,")

        StuffPDesign("61,Pic,p385.png,LC,Mouse,475,432,,LC on the bottom face,None,,")
        StuffPDesign("62,Pic,p390.png,LC,Mouse,979,208,,LC on the Sketch Icon,None,,")
        StuffPDesign("63,Pic,p400.png,LC,Mouse,979,454,,LC on the Circle Icon,None,,")
        StuffPDesign("64,Pic,p405.png,LC,Mouse,480,410,,LC on the point 0 0 to define the circle origin,None,,")
        StuffPDesign("65,Pic,p410.png,LC,Mouse,483,483,,LC on the point 0 -1 to define the circle radius,None,,")
        StuffPDesign("66,Pic,p415.png,LC,Mouse,980,146,,LC on the Exit Workbench Icon,None,,")
        StuffPDesign("67,Pic,p420.png,LC,Mouse,978,285,,LC on the Pocket Icon,None,,")
        StuffPDesign("68,Pic,p425.png,LC,Word,784,449,,LC in the textbox,None,,")
        StuffPDesign("69,Pic,p430.png,LC,OK,735,696,.25,Type in .25 and LC on the OK button,None,,")

        StuffPDesign("70,Pic,p445.png,LC,Page,653,561,,LC in the background to deselect,None,,")
        StuffPDesign("71,Pic,p450.png,LC,Mouse,557,751,,LC on the Iso View Icon,None,,")
        StuffPDesign("72,Pic,p455.png,ROTATE,Mouse,363,249,,MH then RH and push your mouse towards the center,None,,")

        StuffPDesign("73,Pic,p460.png,LC,Mouse,979,109,,LC on the Part Design Icon,None,,")
        StuffPDesign("74,Pic,p465.png,LC,Mouse,801,512,,LC on the Generative Shape Design Workbench,None,,")
        StuffPDesign("75,Pic,p470.png,LC,Mouse,789,82,,LC on the black arrow,None,,")
        StuffPDesign("76,Pic,p475.png,LC,Mouse,804,143,,LC on the Extract Icon,None,,")
        StuffPDesign("77,Pic,p480.png,LC,Mouse,581,442,,LC on the inside wall to extract that surface from our solid,None,,")
        StuffPDesign("78,Pic,p485.png,LC,Page,663,244,,LC anywhere to continue,None,,")
        StuffPDesign("79,Pic,p490.png,LC,Mouse,10,250,,LC on the plus sign,None,,")
        ' RC appears at records 80, 93 and 98. Each one is followed by an LC on a menu entry,
        ' either Define Inwork Object or Hide/Show, so the two records of each pair must stay
        ' adjacent when steps are moved.
        StuffPDesign("80,Pic,p495.png,RC,OK,86,368,,RC on the Shell Feature,None,,")
        StuffPDesign("81,Pic,p500.png,LC,OK,184,501,,LC on Define Inwork Object,None,,")
        StuffPDesign("82,Pic,p505.png,LC,Page,425,220,,LC in the background to de select the shell feature,None,,")
        StuffPDesign("83,Pic,p510.png,LC,Mouse,777,68,,LC on the Extract Icon,None,,")
        StuffPDesign("84,Pic,p515.png,LC,Mouse,586,419,,LC on the inside wall,None,,")
        StuffPDesign("85,Pic,p520.png,LC,OK,744,697,,LC on the OK button,None,,")
        StuffPDesign("86,Pic,p521.png,LC,Mouse,746,67,,LC on the Split Icon,None,,")
        StuffPDesign("87,Pic,p522.png,LC,OK,92,654,,LC on Extract.2,None,,")
        StuffPDesign("88,Pic,p523.png,LC,Mouse,512,401,,LC on bottom of the cup,None,,")
        StuffPDesign("89,Pic,p524.png,LC,OK,798,583,,LC the Other Side Button,None,,")
        StuffPDesign("90,Pic,p525.png,LC,OK,745,696,,LC on the OK Button,None,,")
        StuffPDesign("91,Pic,p530.png,LC,Mouse,981,114,,LC on the Generative Shape Design Icon,None,,")
        StuffPDesign("92,Pic,p535.png,LC,Mouse,892,513,,LC on Part Design Workbench,None,,")
        StuffPDesign("93,Pic,p540.png,RC,OK,72,254,,RC on the PartBody,None,,")
        StuffPDesign("94,Pic,p545.png,LC,OK,180,386,,LC on Define In Work Object,None,,")
        StuffPDesign("95,Pic,p550.png,LC,Mouse,594,70,,LC on the Split Icon,None,,")
        StuffPDesign("96,Pic,p555.png,LC,OK,85,711,,LC on Split.2 in the Spec Tree,None,,")
        StuffPDesign("97,Pic,p560.png,LC,OK,830,695,,LC on the OK button,None,,")
        StuffPDesign("98,Pic,p565.png,RC,OK,86,711,,RC on the Split.2,None,,")
        StuffPDesign("99,Pic,p566.png,LC,OK,158,351,,LC on Hide/Show,None,,")
        StuffPDesign("100,Pic,p570.png,LC,Mouse,557,751,,LC on the Iso View,None,,")

        StuffPDesign("101,Pic,p580.png,LC,Mouse,85,41,,LC on File,None,,")
        StuffPDesign("102,Pic,p585.png,LC,Mouse,113,113,,LC on Open,None,,")
        StuffPDesign("103,Pic,p590.png,LC,OK,316,385,,LC on Water Bottle Starter.CATPart ,None,,")
        StuffPDesign("104,Pic,p595.png,LC,OK,812,648,,LC on Open,None,,")

        StuffPDesign("105,Pic,p600.png,CENTER,Mouse,486,150,,MC on the top thread,None,,")
        ' ZOOM appears only in this record, number 106. It comes right after the CENTER step at
        ' 105, which sets the point the view is centered on.
        StuffPDesign("106,Pic,p605.png,ZOOM,Mouse,712,273,,MH then RC and push your mouse up,None,,")
        StuffPDesign("107,Pic,p615.png,LC,Mouse,589,67,,LC on the Split Icon,None,,")
        StuffPDesign("108,Pic,p620.png,LC,Mouse,495,410,,LC on the top face,None,,")
        StuffPDesign("109,Pic,p625.png,LC,Mouse,482,388,,LC on the arrow so it keeps the lower half,None,,")
        StuffPDesign("110,Pic,p630.png,LC,OK,831,695,,LC on the OK button,None,,")
        StuffPDesign("111,Pic,p640.png,LC,Mouse,978,650,,LC on the Shell Icon,None,,")
        StuffPDesign("112,Pic,p645.png,LC,Mouse,487,399,,LC on the top face,None,,")
        StuffPDesign("113,Pic,p650.png,LC,OK,829,695,,LC on the OK button,None,,")

        StuffPDesign("114,Pic,p660.png,LC,Mouse,361,753,,LC on the Fit All In Icon,None,,")
        StuffPDesign("115,Pic,p665.png,LC,Page,737,380,,LC in the background to de select,None,,")
        StuffPDesign("116,Pic,p670.png,LC,Mouse,86,40,,LC on File,None,,")
        StuffPDesign("117,Pic,p675.png,LC,Mouse,108,168,,LC on Save,None,,")
        StuffPDesign("118,Pic,p680.png,LC,Page,764,374,,LC anywhere to continue,None,,")

        ' Record 119 closes the module with the NONE action, a Button target and the pair
        ' 1100,1100. Those integers are larger than any other record's integers, and the Sketch
        ' sequence's final record repeats the same values.
        StuffPDesign("119,Pic,End Simulation.jpg,NONE,Button,1100,1100,,End of Module,None,")

    End Sub

#End Region

End Module
