''' <summary>
''' Shows a picture and a specification summary for the bike chosen in the cbbike combo box, plus
''' menu and button handlers that close the form or open other windows. A click on btnShow first
''' checks that the combo box text is not empty, then turns the selected item into a string and
''' matches it against a fixed list of bike names. Each matching name sets pbbike to one image from
''' the BikesList image list by position and fills lblDesc with a hard-coded description. The image
''' list order and the order of the Case branches therefore depend on each other: branch n uses
''' image n. No state is kept between clicks, so every click rebuilds the picture and text from the
''' current selection alone.
''' </summary>
Public Class SME

    ''' <summary>
    ''' Runs on each click of btnShow and only reads the combo box, writing to pbbike and lblDesc or
    ''' showing a message box; nothing else in the form is changed.
    ''' </summary>
    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click

        ' Tests the combo box Text rather than SelectedItem, so an empty box stops here with a
        ' message and the picture and description keep whatever they showed before.
        If cbbike.Text = "" Then
            MessageBox.Show("Please select a Bike", "Selection Error")
            'the error message is either fired by this or the IF statement below.
        Else

            ' Holds the name used to pick a branch below; it is compared as a whole string against
            ' each Case literal.
            Dim key As String
            ' Convert.ToString returns an empty string when SelectedItem is Nothing, which happens
            ' when text is typed that is not one of the items; that empty key then matches no Case
            ' and reaches the Case Else message instead of throwing.
            key = Convert.ToString(cbbike.SelectedItem)
            'converts the selected item value to string. selectitem.tostring --> string

            Select Case key
                ' Each Case literal must equal an item in cbbike character for character, spaces
                ' included; an item whose text differs in any way falls through to Case Else.
                Case "Suzuki Bandit1200S"
                    ' Images are taken by index, so BikesList needs at least 23 images (indexes 0
                    ' to 22) in the same order as these branches; a missing index makes ImageList
                    ' throw ArgumentOutOfRangeException.
                    pbbike.Image = BikesList.Images(0)
                    ' The description is one long string made of ENGINE, TRANSMISSION, BRAKES and
                    ' CAP/DIM sections separated only by runs of spaces, so the label's word wrap
                    ' and width decide where the lines break.
                    lblDesc.Text = "ENGINE: 1057cc 4-stroke 4-cyl DOHC 16 Valve Quad Caburettor Air/Oil Cooled  " & _
                                   "TRANSMISSION: 5-Speed Constant Mesh   BRAKES: Dual 310mm front discs, single rear    " & _
                                   "CAP/DIM: Dry weight-220kg, Fuel capacity-20L, Length-1430mm/Width-765mm/Height-1220mm"

                Case "Suzuki GS500F"
                    ' Second branch, second image: index 1 follows the position of this Case in
                    ' the list, not anything in the bike name.
                    pbbike.Image = BikesList.Images(1)
                    lblDesc.Text = "ENGINE: 487cc 4-stroke 2-cyl DOHC Air Cooled   TRANSMISSION: 6-Speed Constant Mesh   " & _
                                   "BRAKES: Single front disc, Single rear disc    CAP/DIM: Dry weight-174kg, Fuel capacity-19L, Length-2080mm/" & _
                                   "Width-800mm/Height-1060mm"

                Case "Suzuki GSR600"
                    pbbike.Image = BikesList.Images(2)
                    lblDesc.Text = "ENGINE: 599cc 4-stroke 4-cyl DOHC 16 Valve 38mm SDTV Fuel Injection Liquid Cooled   " & _
                                   "TRANSMISSION: 6-Speed Constant Mesh   BRAKES: Dual 310mm front discs, single rear    " & _
                                   "CAP/DIM: Dry weight-183kg, Fuel capacity-16L, Length-2090mm/Width-795mm/Height-1075mm"

                Case "Suzuki GSX750F"
                    pbbike.Image = BikesList.Images(3)
                    lblDesc.Text = "ENGINE: 750cc 4-stroke 4-cyl DOHC 16 Valve Quad Caburettor " & _
                                    "Air/Oil Cooled  TRANSMISSION: 6-Speed Constant Mesh   " & _
                                    "BRAKES: Dual front discs, single rear    CAP/DIM: Dry weight-211kg, " & _
                                    "Fuel capacity-20L, Length-2135mm/Width-750mm/Height-1190mm"

                Case "Suzuki GSX1400"
                    pbbike.Image = BikesList.Images(4)
                    lblDesc.Text = "ENGINE: 1402cc 4-stroke 4-cyl DOHC 16 Valve 34mm Fuel Injection " & _
                                    "Air Cooled  TRANSMISSION: 6-Speed Constant Mesh   " & _
                                    "BRAKES: Dual 320mm front discs, single rear    CAP/DIM: Dry weight-228kg, " & _
                                    "Fuel capacity-22L, Length-2160mm/Width-810mm/Height-1140mm"

                Case "Suzuki GSXR600"
                    pbbike.Image = BikesList.Images(5)
                    lblDesc.Text = "ENGINE: 599cc 4-stroke 4-cyl DOHC 16 Valve 38mm " & _
                                   "SDTV Fuel Injection Liquid Cooled  TRANSMISSION: 6-Speed Constant Mesh   " & _
                                   "BRAKES: Dual 300mm front discs, single rear    " & _
                                   "CAP/DIM: Dry weight-161kg, Fuel capacity-17L, Length-2075mm/Width-715mm/Height-1145mm"

                Case "Suzuki GSXR750"
                    pbbike.Image = BikesList.Images(6)
                    lblDesc.Text = "ENGINE: 749cc 4-stroke 4-cyl DOHC 16 Valve 42mm SDTV Fuel Injection " & _
                                   "Liquid Cooled  " & _
                                   "TRANSMISSION: 6-Speed Constant Mesh   BRAKES: Dual 300mm front discs, single rear    " & _
                                   "CAP/DIM: Dry weight-163kg, Fuel capacity-18L, Length-2055mm/Width-715mm/Height-1150mm"

                Case "Suzuki GSXR1000"
                    pbbike.Image = BikesList.Images(7)
                    lblDesc.Text = "ENGINE: 999cc 4-stroke 4-cyl DOHC 16 Valve 44mm " & _
                                   "SDTV Fuel Injection Liquid Cooled  TRANSMISSION: 6-Speed Constant Mesh   " & _
                                   "BRAKES: Dual 310mm front discs, single rear    CAP/DIM: Dry weight-166kg, " & _
                                   "Fuel capacity-18L, Length-2030mm/Width-710mm/Height-1130mm"

                ' The key includes the suffix after the model code, so the combo item must carry
                ' the same suffix to reach this branch.
                Case "Suzuki GSXR1300 Hayabusa"
                    pbbike.Image = BikesList.Images(8)
                    lblDesc.Text = "ENGINE: 1299cc 4-stroke 4-cyl DOHC 16 Valve Keihin/Denso Fuel Injection " & _
                                   "Liquid Cooled  TRANSMISSION: 6-Speed Constant Mesh   " & _
                                   "BRAKES: Dual 310mm front discs, single rear    CAP/DIM: Dry weight-217kg, " & _
                                   "Fuel capacity-21L, Length-2140mm/Width-740mm/Height-1155mm"

                ' "SV650S" here and "SV650" further down are separate keys with separate images, 9
                ' and 22, even though their descriptions share most of their text.
                Case "Suzuki SV650S"
                    pbbike.Image = BikesList.Images(9)
                    lblDesc.Text = "ENGINE: 645cc 4-stroke V-Twin DOHC 8 Valve Fuel Injected " & _
                                   "Liquid Cooled           " & _
                                   "TRANSMISSION: 6-Speed Constant Mesh   BRAKES: Dual front discs, " & _
                                   "Single rear disc    CAP/DIM: Dry weight-169kg, " & _
                                   "Fuel capacity-16L, Length-2085mm/Width-730mm/Height-1170mm"

                ' Likewise "SV1000S" uses image 10 while "SV1000" below uses image 21; a Select
                ' Case on whole strings keeps the two apart because neither is a prefix match.
                Case "Suzuki SV1000S"
                    pbbike.Image = BikesList.Images(10)
                    lblDesc.Text = "ENGINE: 996cc 4-stroke 90 degree V-Twin DOHC 8 Valve Fuel Injected " & _
                                   "Liquid Cooled  " & _
                                   "TRANSMISSION: 6-Speed Constant Mesh   BRAKES: Dual front discs, " & _
                                   "Single rear disc    CAP/DIM: Dry weight-188kg, " & _
                                   "Fuel capacity-16L, Length-2085mm/Width-745mm/Height-1170mm"

                Case "Suzuki AN250 Burgman"
                    pbbike.Image = BikesList.Images(11)
                    lblDesc.Text = "ENGINE: 249cc 4-stroke Single Cylinder SOHC 4 Valve 30mm Fuel Injection " & _
                                   "Liquid Cooled  " & _
                                   "TRANSMISSION: Variable ratio V-belt Automatic   BRAKES: Front Disc SCBS, " & _
                                   "Rear Disc SCBS    CAP/DIM: Dry weight-171kg, Fuel capacity-13L, " & _
                                   "Length-2260mm/Width-820mm/Height-1375mm"

                Case "Suzuki AN400 Burgman"
                    pbbike.Image = BikesList.Images(12)
                    ' Values such as 13.5L are plain text for display only; nothing here parses or
                    ' checks them.
                    lblDesc.Text = "ENGINE: 400cc 4-stroke Single Cylinder DOHC 4 Valve 38mm Fuel Injection " & _
                                   "Liquid Cooled  " & _
                                   "TRANSMISSION: V-belt CVT-Automatic   BRAKES: Dual Front Discs, Single rear disc " & _
                                   "   CAP/DIM: Dry weight-199kg Fuel capacity-13.5L Length-2270mm/Width-760mm/Height-1385mm"

                Case "Suzuki AN650 Burgman"
                    pbbike.Image = BikesList.Images(13)
                    lblDesc.Text = "ENGINE: 238cc 4-stroke 2-Cylinder DOHC 4 Valve 32mm Fuel Injection " & _
                                   "Liquid Cooled  " & _
                                   "TRANSMISSION: Automatic + 5-speed (SECVT)   BRAKES: Dual front discs, " & _
                                   "Single rear disc    CAP/DIM: Dry weight-238kg, Fuel capacity-15L, " & _
                                   "Length-2260mm/Width-810mm/Height-1430mm"

                Case "Suzuki VL250 Intruder"
                    pbbike.Image = BikesList.Images(14)
                    ' The degree sign is a non-ASCII character inside the literal, so the source
                    ' file must keep an encoding that preserves it or the label shows a different
                    ' character.
                    lblDesc.Text = "ENGINE: 248cc 4-stroke 65° V-Twin SOHC 6-Valve  " & _
                                   "Air Cooled                                " & _
                                   "TRANSMISSION: 5-Speed Constant Mesh   BRAKES: Single front disc, " & _
                                   "Rear Drum    CAP/DIM: Dry weight-143kg, Fuel capacity-12L, " & _
                                   "Length-2240mm/Width-880mm/Height-1110mm"

                Case "Suzuki C50 Boulevard"
                    pbbike.Image = BikesList.Images(15)
                    lblDesc.Text = "ENGINE: 805cc 4-stroke 45° V-Twin SOHC 8-Valve " & _
                                   "Fuel Injection Liquid Cooled       TRANSMISSION: 6-Speed Shaft Drive     " & _
                                   "BRAKES: Single front disc, Rear Drum    CAP/DIM: Dry weight-246kg, " & _
                                   "Fuel capacity-15L, Length-2510mm/Width-985mm/Height-1110mm"

                Case "Suzuki M50 Boulevard"
                    pbbike.Image = BikesList.Images(16)
                    lblDesc.Text = "ENGINE: 805cc 4-stroke 45° V-Twin SOHC 8-Valve " & _
                                 "Fuel Injection Liquid Cooled       TRANSMISSION: 5-Speed Shaft Drive    " & _
                                 "BRAKES: Single front disc, Rear Drum    CAP/DIM: Dry weight-242kg, " & _
                                 "Fuel capacity-15L, Length-2370mm/Width-860mm/Height-1130mm"

                Case "Suzuki C90 Boulevard"
                    pbbike.Image = BikesList.Images(17)
                    lblDesc.Text = "ENGINE: 1462cc 4-stroke 45° V-Twin SOHC 8-Valve " & _
                                 "Fuel Injection Air Cooled         TRANSMISSION: 5-Speed Shaft Drive    " & _
                                 "BRAKES: Dual front discs, Single rear disc    CAP/DIM: Dry weight-302kg, " & _
                                 "Fuel capacity-14L, Length-2525mm/Width-995mm/Height-1125mm"

                Case "Suzuki M109R Boulevard"
                    pbbike.Image = BikesList.Images(18)
                    lblDesc.Text = "ENGINE: 1783cc 4-stroke 45° V-Twin DOHC 8-Valve " & _
                                 "Fuel Injection Air Cooled         TRANSMISSION: ?-Speed Shaft Drive    " & _
                                 "BRAKES: Dual front discs, Single rear disc    CAP/DIM: Dry weight-???kg, " & _
                                 "Fuel capacity-19L, Length-????mm/Width-???mm/Height-????mm"

                Case "Suzuki DL650 V-Strom"
                    pbbike.Image = BikesList.Images(19)
                    lblDesc.Text = "ENGINE: 645cc 4-stroke 90° V-Twin DOHC 8 Valve " & _
                                   "Fuel Injection Liquid Cooled  " & _
                                   "TRANSMISSION: 6-Speed Constant Mesh   BRAKES: Dual front discs, " & _
                                   "Single rear disc    CAP/DIM: Dry weight-190kg, Fuel capacity-22L, " & _
                                   "Length-2290mm/Width-840mm/Height-1390mm"

                Case "Suzuki DL1000 V-Strom"
                    pbbike.Image = BikesList.Images(20)
                    lblDesc.Text = "ENGINE: 996cc 4-stroke 90° V-Twin DOHC 8 Valve " & _
                                   "Fuel Injection Liquid Cooled  " & _
                                   "TRANSMISSION: 6-Speed Constant Mesh   BRAKES: Dual front discs, " & _
                                   "Single rear disc    CAP/DIM: Dry weight-208kg, Fuel capacity-22L, " & _
                                   "Length-2295mm/Width-910mm/Height-840mm"

                ' Image 21 comes after the branches numbered in list order above, so adding a bike
                ' in the middle of this list means renumbering every later index and reordering
                ' BikesList to match.
                Case "Suzuki SV1000"
                    pbbike.Image = BikesList.Images(21)
                    lblDesc.Text = "ENGINE: 996cc 4-stroke 90 degree V-Twin DOHC 8 Valve 54mm " & _
                                   "SDTV Injection Liq-Cooled  " & _
                                   "TRANSMISSION: 6-Speed Constant Mesh   BRAKES: Dual front discs, " & _
                                   "Single rear disc    CAP/DIM: Dry weight-186kg, Fuel capacity-17L, " & _
                                   "Length-2080mm/Width-785mm/Height-1080mm"

                ' Last named branch and highest index, 22, which sets the minimum size of
                ' BikesList.
                Case "Suzuki SV650"
                    pbbike.Image = BikesList.Images(22)
                    lblDesc.Text = "ENGINE: 645cc 4-stroke V-Twin DOHC 8 Valve Fuel Injected " & _
                                   "Liquid Cooled           " & _
                                   "TRANSMISSION: 6-Speed Constant Mesh   BRAKES: Dual front discs, " & _
                                   "Single rear disc    CAP/DIM: Dry weight-165kg, Fuel capacity-17L, " & _
                                   "Length-2080mm/Width-745mm/Height-1085mm"

                ' Reached when text is present but matches no name, including the empty key
                ' produced when SelectedItem is Nothing; pbbike and lblDesc are left unchanged.
                Case Else
                    ' Uses a different wording and title from the empty-text message above, so the
                    ' two failure paths can be told apart on screen.
                    MessageBox.Show("Please select a bike from the list.", "Error")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The button and the menu item below both close this form in the same way, through Me.Close,
    ''' which raises the form's closing events.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub miCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCalc.Click
        ' Calls Show on the form's default instance, so repeated clicks bring up the same window
        ' instead of new ones, and the window opens modeless beside this form.
        percal.Show()
    End Sub

    ''' <summary>
    ''' Gives the menu the same exit path as btnExit.
    ''' </summary>
    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    Private Sub miAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAbout.Click
        ' Opens the About form through its default instance and modeless, so this form stays
        ' usable while it is open.
        About.Show()
    End Sub
End Class
