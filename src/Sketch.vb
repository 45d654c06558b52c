''' <summary>
''' Fills a shared collection with 66 comma-separated frame records, numbered 0 to 65, for a Sketch
''' walkthrough, using the same field layout as the Part Design sequence. LoadSketchClock adds each
''' record through StuffSketch. StuffSketch stores the string at the slot given by SketchClockCnt
''' and then increments that counter, so call order fixes each record's position. A record's leading
''' number equals its slot index only when the counter is 0 before loading.
''' </summary>
Module Sketch

#Region "Sketch Clock"
    ''' <summary>
    ''' Writes Record at index SketchClockCnt, then advances the counter for the next call. The
    ''' assignment does not add room, so when loading starts from 0, slots 0 through 65 must already
    ''' exist.
    ''' </summary>
    Private Sub StuffSketch(ByVal Record As String)
        SketchClock(SketchClockCnt) = Record
        SketchClockCnt += 1
    End Sub

    ''' <summary>
    ''' Does not reset SketchClockCnt, so a second call appends another copy after record 65. Keep
    ''' the records in numeric order, and renumber the later ones after any insertion.
    ''' </summary>
    Public Sub LoadSketchClock()

        StuffSketch("0,Pic,Start.jpg,LC,Page,501,396,,LC anywhere to continue to the next frame,None,,")
        StuffSketch("1,Vid,v01.mp4,NONE,Page,501,396,,LC on the Start Simulation at the end of the Video,None,,")
        StuffSketch("2,Pic,Start Simulation.jpg,LC,Page,501,396,,LC anywhere to continue to the next frame,None,,")

        StuffSketch("3,Pic,p105.png,LC,OK,84,73,,LC on the Product ,None,,")
        StuffSketch("4,Pic,p110.png,LC,Mouse,224,41,,LC on Insert,None,,")
        StuffSketch("5,Pic,p115.png,LC,OK,255,347,,LC on New Part,None,,")
        StuffSketch("6,Pic,p120.png,LC,Word,822,658,,LC in the textbox,None,,")
        ' The typed value here is the text Template rather than a number. It follows the Word step
        ' in record 6, using the same textbox-then-OK pairing as numeric input.
        StuffSketch("7,Pic,p125.png,LC,OK,829,696,Template,Type in Template and click the OK Button,None,,")
        StuffSketch("8,Pic,p130.png,LC,OK,644,479,,LC on No,None,,")

        StuffSketch("9,Pic,p140.png,LC,Mouse,11,186,,LC on the plus sign,None,,")
        StuffSketch("10,Pic,p145.png,DC,OK,91,219,,DC on the Template Part to edit it,None,,")
        StuffSketch("11,Pic,p150.png,LC,OK,107,246,,LC on the xy plane,None,,")
        StuffSketch("12,Pic,p155.png,LC,Mouse,979,200,,LC on the Sketch Icon,None,,")
        ' Records 13 to 18 form one projection cycle: pick an edge, then Insert, Operation, 3D
        ' Geometry, Project 3D Element and OK. Records 19 to 24 and 25 to 30 repeat the cycle for
        ' the yellow and red blocks with slightly different integers, so any change to the menu
        ' path must be made in all three groups.
        StuffSketch("13,Pic,p160.png,LC,Mouse,513,582,,LC on the edge of the Blue Block,None,,")
        StuffSketch("14,Pic,p165.png,LC,Mouse,227,40,,LC on Insert,None,,")
        StuffSketch("15,Pic,p166.png,LC,OK,255,137,,LC on Operation,None,,")
        StuffSketch("16,Pic,p167.png,LC,OK,393,233,,LC on 3D Geometry,None,,")
        StuffSketch("17,Pic,p168.png,LC,OK,563,233,,LC on Project 3D Element,None,,")
        StuffSketch("18,Pic,p170.png,LC,OK,830,696,,LC on the OK button,None,,")

        StuffSketch("19,Pic,p175.png,LC,Mouse,532,403,,LC on the edge of the Yellow Block,None,,")
        StuffSketch("20,Pic,p176.png,LC,Mouse,226,41,,LC on Insert,None,,")
        StuffSketch("21,Pic,p177.png,LC,OK,257,137,,LC on Operation,None,,")
        StuffSketch("22,Pic,p178.png,LC,OK,394,234,,LC on 3D Geometry,None,,")
        StuffSketch("23,Pic,p180.png,LC,OK,561,232,,LC on Project 3D Element,None,,")
        StuffSketch("24,Pic,p185.png,LC,OK,828,696,,LC on the OK button,None,,")

        StuffSketch("25,Pic,p190.png,LC,Mouse,574,197,,LC on the edge of the Red Block,None,,")
        StuffSketch("26,Pic,p191.png,LC,Mouse,226,42,,LC on Insert,None,,")
        StuffSketch("27,Pic,p192.png,LC,OK,257,139,,LC on Operation,None,,")
        StuffSketch("28,Pic,p193.png,LC,OK,386,233,,LC on 3D Geometry,None,,")
        StuffSketch("29,Pic,p195.png,LC,OK,559,232,,LC on Project 3D Element,None,,")
        StuffSketch("30,Pic,p200.png,LC,OK,830,695,,LC on the OK button,None,,")

        StuffSketch("31,Pic,p205.png,LC,Mouse,514,596,,LC on the yellow line,None,,")
        StuffSketch("32,Pic,p210.png,LC,Mouse,980,649,,LC on the Corner Icon,None,,")
        StuffSketch("33,Pic,p215.png,LC,Mouse,533,403,,LC on the yellow line,None,,")
        StuffSketch("34,Pic,p220.png,LC,Mouse,514,466,,LC to accept the radius,None,,")

        ' Record 35 undoes the corner built in records 31 to 34. The sequence then joins the line
        ' ends with the Connect steps instead.
        StuffSketch("35,Pic,p225.png,LC,Mouse,223,751,,LC on the Undo Command,None,,")
        StuffSketch("36,Pic,p230.png,LC,Mouse,993,497,,LC on the small arrow,None,,")
        StuffSketch("37,Pic,p235.png,LC,Mouse,978,521,,LC on the Connect Icon,None,,")
        StuffSketch("38,Pic,p240.png,LC,Mouse,511,492,,LC on the line end point,None,,")
        StuffSketch("39,Pic,p245.png,LC,Mouse,512,444,,LC on the adjacent line end point,None,,")
        StuffSketch("40,Pic,p250.png,LC,Mouse,981,483,,LC on the Connect Icon,None,,")
        StuffSketch("41,Pic,p255.png,LC,Mouse,551,364,,LC on the line end point,None,,")
        StuffSketch("42,Pic,p260.png,LC,Mouse,574,286,,LC on the adjacent line end point,None,,")
        StuffSketch("43,Pic,p265.png,LC,Mouse,975,393,,LC on the Profile Icon,None,,")
        StuffSketch("44,Pic,p270.png,LC,Mouse,516,677,,LC on the line end point,None,,")
        StuffSketch("45,Pic,p275.png,LC,Mouse,687,676,,LC on the point 0.2  0.95,None,,")
        StuffSketch("46,Pic,p280.png,LC,Mouse,687,105,,LC on the point 0.2  15.254,None,,")
        StuffSketch("47,Pic,p285.png,LC,Mouse,574,107,,LC on the line end point,None,,")
        StuffSketch("48,Pic,p290.png,LC,Mouse,980,398,,LC on the Profile Icon to end the command,None,,")

        StuffSketch("49,Pic,p295.png,LC,Mouse,979,147,,LC on the Exit Workbench Icon,None,,")
        StuffSketch("50,Pic,p300.png,LC,Mouse,978,77,,LC on the Generative Shape Design Icon,None,,")
        StuffSketch("51,Pic,p301.png,LC,Mouse,898,521,,LC on the Part Design Workbench,None,,")
        StuffSketch("52,Pic,p302.png,LC,Mouse,979,219,,LC on the Pad Icon,None,,")
        StuffSketch("53,Pic,p303.png,LC,Mouse,312,472,,LC on the Template Profile,None,,")
        StuffSketch("54,Pic,p305.png,LC,Word,794,449,,LC in the textbox,None,,")
        StuffSketch("55,Pic,p310.png,LC,OK,744,695,.25,Type in .25 and LC on the OK button,None,,")

        StuffSketch("56,Pic,p315.png,DC,OK,82,77,,DC on the Product text,None,,")
        StuffSketch("57,Pic,p320.png,LC,Mouse,600,235,,LC in the background to de select everything,None,,")
        ' SLIDE is used in records 58, 59 and 61 for hold-and-drag steps. Like the click steps,
        ' each stores one file and one pair of integers, and the drop point appears only in the
        ' instruction text.
        StuffSketch("58,Pic,p325.png,SLIDE,Mouse,492,366,,LH on the Compass dot and release it on the Yellow Block,None,,")
        StuffSketch("59,Pic,p330.png,SLIDE,Mouse,596,325,,LH on the U axis and drag it to the red arrow,None,,")
        StuffSketch("60,Pic,p335.png,LC,OK,111,104,,LC on the Red Block Instance in the Spec Tree,None,,")

        StuffSketch("61,Pic,p340.png,SLIDE,Mouse,546,402,,LH on the V axis and drag it to the red arrow,None,,")
        StuffSketch("62,Pic,p345.png,LC,Mouse,836,752,,LC on the Update Icon,None,,")
        StuffSketch("63,Pic,p350.png,LC,Mouse,659,237,,LC in the background to de select everything,None,,")
        StuffSketch("64,Pic,p355.png,LC,Page,684,210,,LC anywhere to continue,None,,")

        ' The closing record uses the same NONE action, Button target and 1100,1100 pair as the
        ' Part Design sequence's final record.
        StuffSketch("65,Pic,End Simulation.jpg,NONE,Button,1100,1100,,End of Module,None,")

    End Sub

#End Region

End Module
