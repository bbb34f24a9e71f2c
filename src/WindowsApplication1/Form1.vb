' Generates the text of a chat-command handler for a game-server script from this form's check
' boxes and text fields, and shows reference lists of interior and weapon IDs. Button1_Click reads
' cCMD and the option controls in a fixed order and writes one finished block into TextBox1,
' replacing whatever was there. The two ID lists are built as plain strings and handed to
' showidbox, which loads them into the shared Form2 instance and opens it modally, so this form
' waits until Form2 is closed. The pCheck and cCheck handlers keep those two options from staying
' ticked together.
Namespace WindowsApplication1
Public Class Form1

    ''' <summary>
    ''' Builds the command text by appending to one string: a header, an opening brace, one fragment
    ''' per ticked option, and finally a "return 1;" and closing brace. The header's brace has no
    ''' trailing line break, so every option fragment starts with vbCrLf. A fragment that ends with
    ''' a brace leaves out the final break so the next fragment can supply it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Only an exactly empty field is refused; a field of spaces passes and is pasted into the
        ' generated text as typed.
        If cCMD.Text = "" Then
            MsgBox("Please Enter Command!", MsgBoxStyle.Exclamation, "")
        Else
            'CMD START

            Dim strCmd As String
            ' The four-quote literal """" is a single double-quote character. A command field of
            ' heal yields if(strcmp(cmd, "/heal", true) == 0) followed by a tab and a line break;
            ' the slash is always added, so the field holds the name without it.
            strCmd = "if(strcmp(cmd, " & """" & "/" & cCMD.Text & """" & ", true) == 0)" & vbTab & vbCrLf
            strCmd = strCmd & "{"

            ' The admin check is emitted first, so in the generated script a non-admin returns
            ' before any later action runs; the "// Message" line stays in the output as a comment
            ' inside that block.
            If aCheck.Checked = True Then
                strCmd = strCmd & vbCrLf & "if(!IsPlayerAdmin(playerid))" & vbCrLf
                strCmd = strCmd & "{" & vbCrLf & "// Message" & vbCrLf & "return 1;" & vbCrLf & "}"

            End If
            ' Text from VTTRUE, pLocation, wID, carDef and iID is inserted verbatim as the
            ' trailing arguments of each call, so each field must already form valid arguments.
            ' For example, pLocation holding 1,2,3 gives SetPlayerPos(playerid,1,2,3);.
            If vCheck.Checked = True Then
                strCmd = strCmd & vbCrLf & "SetPlayerVirtualWorld(playerid," + VTTRUE.Text + ");"
            End If
            If pCheck.Checked = True Then
                strCmd = strCmd & vbCrLf & "SetPlayerPos(playerid," + pLocation.Text + ");"
            End If
            ' This branch reuses pLocation but emits a state test. When GetPlayerState returns 2,
            ' the generated code moves the vehicle to that location and reseats the player in seat
            ' 0; otherwise it moves only the player.
            If cCheck.Checked = True Then
                ' The generated code declares mycar from GetPlayerVehicleID before the state test,
                ' so both SetVehiclePos and PutPlayerInVehicle in the true branch use that stored
                ' ID.
                strCmd = strCmd & vbCrLf & "new mycar = GetPlayerVehicleID(playerid);" & vbCrLf
                strCmd = strCmd & "if (GetPlayerState(playerid) == 2)" & vbCrLf
                strCmd = strCmd & "{" & vbCrLf
                strCmd = strCmd & "SetVehiclePos(mycar," & pLocation.Text & ");" & vbCrLf
                strCmd = strCmd & "PutPlayerInVehicle(playerid,mycar,0);" & vbCrLf
                strCmd = strCmd & "}" & vbCrLf
                strCmd = strCmd & "else" & vbCrLf
                strCmd = strCmd & "{" & vbCrLf
                strCmd = strCmd & "SetPlayerPos(playerid," & pLocation.Text & ");" & vbCrLf
                strCmd = strCmd & "}"
            End If
            ' wID's text supplies every argument after playerid, so whatever the field holds,
            ' including any commas, goes straight into the GivePlayerWeapon call.
            If wCheck.Checked = True Then
                strCmd = strCmd & vbCrLf & "GivePlayerWeapon(playerid," & wID.Text & ");"
            End If
            ' carDef's text becomes the second argument of PutPlayerInVehicle, and the seat is
            ' always 0.
            If incarCheck.Checked = True Then
                strCmd = strCmd & vbCrLf & "PutPlayerInVehicle(playerid," & carDef.Text & ",0);"
            End If
            If intCheck.Checked = True Then
                strCmd = strCmd & vbCrLf & "SetPlayerInterior(playerid," + iID.Text + ");"
            End If
            'CMD END
            TextBox1.Text = strCmd & vbCrLf & "return 1;" & vbCrLf & "}"
        End If
    End Sub

    ''' <summary>
    ''' Copies the caption and body into Form2 and opens it with ShowDialog, so the caller does not
    ''' continue until the dialog closes. Both ID-list buttons go through here, and each call
    ''' overwrites whatever Form2 showed last.
    ''' </summary>
    Public Function showidbox(ByVal Text As String, ByVal Caption As String)
        Form2.Text = Caption
        Form2.TextBox1.Text = Text
        Form2.ShowDialog()
    End Function

    Private Sub Genez_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckS_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckS.Tick

    End Sub

    ''' <summary>
    ''' Together with cCheck_CheckedChanged, this keeps the teleport and vehicle-teleport options
    ''' apart: ticking pCheck while cCheck is already ticked clears pCheck at once, so the box
    ''' ticked first wins. Clearing it raises this event again, but cCheck is still ticked, so that
    ''' pass assigns False to a box that is already clear and stops there.
    ''' </summary>
    Private Sub pCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pCheck.CheckedChanged
        If cCheck.Checked = True Then
            pCheck.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' This mirrors the pCheck handler: cCheck is cleared when pCheck is already ticked. Neither
    ''' handler unticks the other box, so the first option must be cleared by hand before the second
    ''' can stay ticked.
    ''' </summary>
    Private Sub cCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cCheck.CheckedChanged
        If pCheck.Checked = True Then
            cCheck.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Assembles a tab-separated reference table in one string and shows it through showidbox. Each
    ''' section has a title line and a column-header line, and sections are separated by "[edit]"
    ''' lines. Each data row gives a name, the interior ID, X, Y and Z, a description, and a last
    ''' column headed Singleplayer in the early sections and Location in the later ones.
    ''' </summary>
    Private Sub iInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iInfo.Click
        Dim strinter As String

        strinter = " 24/7's" & vbCrLf
        strinter = strinter & "Interior " & vbTab & "Universe ID " & vbTab & "X " & vbTab & "Y " & vbTab & "Z " & vbTab & "Description " & vbTab & "Singleplayer" & vbCrLf
        ' In this first section each coordinate cell holds three comma-separated values instead of
        ' one, so these rows are wider than the single-value rows in later sections.
        strinter = strinter & "24/7 1 " & vbTab & "17 " & vbTab & "-25.884499,-35.0952,-3.3979 " & vbTab & "-185.868988,-188.7431,-167.9059 " & vbTab & "1003.549988,1002.5469,1008.7656 " & vbTab & "Big - L-shaped - NO EXIT " & vbTab & "" & vbCrLf
        strinter = strinter & "24/7 2 " & vbTab & "10 " & vbTab & "6.091180,-13.1705,10.8973 " & vbTab & "-29.271898,-32.5796,-73.7699 " & vbTab & "1003.549988,1002.5494,1008.8979 " & vbTab & "Big - Oblong - NO EXIT " & vbTab & "" & vbCrLf
        strinter = strinter & "24/7 3 " & vbTab & "18 " & vbTab & "-30.946699,-39.2296,-12.9542 " & vbTab & "-89.609596,-92.6993,-73.7699 " & vbTab & "1003.549988,1002.5469,1008.9487 " & vbTab & "Med - Square " & vbTab & "Creek, LV" & vbCrLf
        strinter = strinter & "24/7 4 " & vbTab & "16 " & vbTab & "-25.132599,-39.1961,-14.0429 " & vbTab & "-139.066986,-142.2416,-122.4566 " & vbTab & "1003.549988,1002.5469,1008.3311 " & vbTab & "Med - Square - NO EXIT " & vbTab & "" & vbCrLf
        strinter = strinter & "24/7 5 " & vbTab & "4 " & vbTab & "-27.312300,-36.9258,-25.8106 " & vbTab & "-29.277599,-32.1881,-1.8185 " & vbTab & "1003.549988,1002.5573,1009.0845 " & vbTab & "Sml - Long " & vbTab & "Mulholland" & vbCrLf
        strinter = strinter & "24/7 6 " & vbTab & "6 " & vbTab & "-26.691599,-37.4347,-16.2656 " & vbTab & "-55.714897,-58.9940,-48.4956 " & vbTab & "1003.549988,1002.5469,1008.7020 " & vbTab & "Sml - Square " & vbTab & "Whetstone" & vbCrLf
        strinter = strinter & "[edit]" & vbCrLf
        strinter = strinter & "Airports/Aeroplane's" & vbCrLf
        strinter = strinter & "Interior " & vbTab & "Universe ID " & vbTab & "X " & vbTab & "Y " & vbTab & "Z " & vbTab & "Description " & vbTab & "Singleplayer" & vbCrLf
        strinter = strinter & "Francis Intn'l Airport - Ticket sales " & vbTab & "14 " & vbTab & "-1827.147338 " & vbTab & "7.207418 " & vbTab & "1061.143554 " & vbTab & "Francis Int. Airport (Front Exterior & Ticket Sales) " & vbTab & "Starting Cutscene" & vbCrLf
        strinter = strinter & "Francis Intn'l Airport - Baggage claim " & vbTab & "14 " & vbTab & "-1855.568725 " & vbTab & "41.263156 " & vbTab & "1061.143554 " & vbTab & "Francis Int. Airport (Baggage Claim) " & vbTab & "Starting Cutscene" & vbCrLf
        ' Doubled quotes inside these literals become single quote characters in the displayed
        ' text, so Mission ""Free Fall"" shows as Mission "Free Fall".
        strinter = strinter & "Shamal cabin " & vbTab & "1 " & vbTab & "2.384830 " & vbTab & "33.103397 " & vbTab & "1199.849976 " & vbTab & "Shamal plane interior where you fight with Mafia " & vbTab & "Mission ""Free Fall""" & vbCrLf
        strinter = strinter & "Andromada cargo hold " & vbTab & "9 " & vbTab & "315.856170 " & vbTab & "1024.496459 " & vbTab & "1949.797363 " & vbTab & "Interior of the Andromeda Plane used in Area51 Breakine " & vbTab & "Mission ""Stowaway""" & vbCrLf
        strinter = strinter & "[edit]" & vbCrLf
        strinter = strinter & "Ammunation's" & vbCrLf
        strinter = strinter & "Interior " & vbTab & "Universe ID " & vbTab & "X " & vbTab & "Y " & vbTab & "Z " & vbTab & "Description " & vbTab & "Singleplayer" & vbCrLf
        strinter = strinter & "Ammunation 1 " & vbTab & "1 " & vbTab & "286.148987 " & vbTab & "-40.644398 " & vbTab & "1001.569946 " & vbTab & "" & vbTab & "Ocean Flats, SF" & vbCrLf
        strinter = strinter & "Ammunation 2 " & vbTab & "4 " & vbTab & "286.800995 " & vbTab & "-82.547600 " & vbTab & "1001.539978 " & vbTab & "" & vbTab & "Palomino Creek, LV" & vbCrLf
        strinter = strinter & "Ammunation 3 " & vbTab & "6 " & vbTab & "296.919983 " & vbTab & "-108.071999 " & vbTab & "1001.569946 " & vbTab & "" & vbTab & "Angel Pine, SF" & vbCrLf
        strinter = strinter & "Ammunation 4 " & vbTab & "7 " & vbTab & "314.820984 " & vbTab & "-141.431992 " & vbTab & "999.661987 " & vbTab & "2 Stories, with Booth and Range " & vbTab & "" & vbCrLf
        strinter = strinter & "Ammunation 5 " & vbTab & "6 " & vbTab & "316.524994 " & vbTab & "-167.706985 " & vbTab & "999.661987 " & vbTab & "" & vbTab & "El Quebrados, LV" & vbCrLf
        strinter = strinter & "Booth " & vbTab & "7 " & vbTab & "302.292877 " & vbTab & "-143.139099 " & vbTab & "1004.062500 " & vbTab & "Ammunation Booth from Ammunation 4 " & vbTab & "" & vbCrLf
        strinter = strinter & "Range " & vbTab & "7 " & vbTab & "280.795104 " & vbTab & "-135.203353 " & vbTab & "1004.062500 " & vbTab & "Ammunation Range from Ammunation 4 " & vbTab & "" & vbCrLf
        strinter = strinter & "[edit]" & vbCrLf
        strinter = strinter & "Burglary Houses" & vbCrLf
        strinter = strinter & "Interior " & vbTab & "Universe ID " & vbTab & "X " & vbTab & "Y " & vbTab & "Z " & vbTab & "Description " & vbTab & "Singleplayer" & vbCrLf
        strinter = strinter & "House 1 " & vbTab & "3 " & vbTab & "235.508994 " & vbTab & "1189.169897 " & vbTab & "1080.339966 " & vbTab & "Large/2 story/3 bedrooms/clone of House 9 " & vbTab & "" & vbCrLf
        strinter = strinter & "House 2 " & vbTab & "2 " & vbTab & "225.756989 " & vbTab & "1240.000000 " & vbTab & "1082.149902 " & vbTab & "Medium/1 story/1 bedroom " & vbTab & "" & vbCrLf
        strinter = strinter & "House 3 " & vbTab & "1 " & vbTab & "223.043991 " & vbTab & "1289.259888 " & vbTab & "1082.199951 " & vbTab & "Small/1 story/1 bedroom " & vbTab & "" & vbCrLf
        strinter = strinter & "House 4 " & vbTab & "7 " & vbTab & "225.630997 " & vbTab & "1022.479980 " & vbTab & "1084.069946 " & vbTab & "VERY Large/2 story/4 bedrooms " & vbTab & "" & vbCrLf
        strinter = strinter & "House 5 " & vbTab & "15 " & vbTab & "295.138977 " & vbTab & "1474.469971 " & vbTab & "1080.519897 " & vbTab & "Small/1 story/2 bedrooms " & vbTab & "" & vbCrLf
        strinter = strinter & "House 6 " & vbTab & "15 " & vbTab & "328.493988 " & vbTab & "1480.589966 " & vbTab & "1084.449951 " & vbTab & "Small/1 story/2 bedrooms " & vbTab & "" & vbCrLf
        strinter = strinter & "House 7 " & vbTab & "15 " & vbTab & "385.803986 " & vbTab & "1471.769897 " & vbTab & "1080.209961 " & vbTab & "Small/1 story/1 bedroom/NO BATHROOM! " & vbTab & "" & vbCrLf
        strinter = strinter & "[edit]" & vbCrLf
        strinter = strinter & "Interiors from Missions/Cutscenes" & vbCrLf
        strinter = strinter & "Interior " & vbTab & "Universe ID " & vbTab & "X " & vbTab & "Y " & vbTab & "Z " & vbTab & "Description " & vbTab & "Singleplayer" & vbCrLf
        strinter = strinter & "Atrium " & vbTab & "18 " & vbTab & "1726.18 " & vbTab & "-1641.00 " & vbTab & "20.23 " & vbTab & "Located in LS, near LSPD " & vbTab & "Mission ""Just Business""" & vbCrLf
        strinter = strinter & "Big Smoke's Crack Palace " & vbTab & "2 " & vbTab & "2567.52 " & vbTab & "-1294.59 " & vbTab & "1063.25 " & vbTab & "Crack Laboratory " & vbTab & "Mission ""End of the Line"", after that opened for visit" & vbCrLf
        strinter = strinter & "Bloodbowl Stadium " & vbTab & "15 " & vbTab & "-1394.20 " & vbTab & "987.62 " & vbTab & "1023.96 " & vbTab & "" & vbTab & "Arena Mission ""Bloodbowl""" & vbCrLf
        strinter = strinter & "Burning Desire House " & vbTab & "5 " & vbTab & "2338.32 " & vbTab & "-1180.61 " & vbTab & "1027.98 " & vbTab & "House from the mission, partly no textures even if solid. " & vbTab & "Mission ""Burning Desire""" & vbCrLf
        strinter = strinter & "Colonel Furhberger's " & vbTab & "8 " & vbTab & "2807.63 " & vbTab & "-1170.15 " & vbTab & "1025.57 " & vbTab & "House you rob during a mission " & vbTab & "Mission ""Home Invasion""" & vbCrLf
        strinter = strinter & "Dillimore Gas Station " & vbTab & "0 " & vbTab & "664.19 " & vbTab & "-570.73 " & vbTab & "16.34 " & vbTab & "Only South & West Wall + Floor solid " & vbTab & "Mission ""Tanker Commander""" & vbCrLf
        strinter = strinter & "Francis International Airport " & vbTab & "14 " & vbTab & "-1830.81 " & vbTab & "16.83 " & vbTab & "1061.14 " & vbTab & "Front Exterior & Ticket Sale, visible floors are solid " & vbTab & "Cutscene in ""Opening Mission""" & vbCrLf
        strinter = strinter & "Jefferson Motel " & vbTab & "15 " & vbTab & "2220.26 " & vbTab & "-1148.01 " & vbTab & "1025.80 " & vbTab & "Large Motel with lot of rooms " & vbTab & "Mission ""Reuniting the Families"", Jefferson, Los Santos" & vbCrLf
        strinter = strinter & "Kickstart Stadium " & vbTab & "14 " & vbTab & "-1410.72 " & vbTab & "1591.16 " & vbTab & "1052.53 " & vbTab & "" & vbTab & "Arena Mission ""Kickstart""" & vbCrLf
        strinter = strinter & "Liberty City " & vbTab & "1 " & vbTab & "-750.80 " & vbTab & "491.00 " & vbTab & "1371.70 " & vbTab & "Interior with parts of Liberty City, only Saint Marks Bistro and nearer surrounding solid " & vbTab & "Mission ""Saint Marks Bistro""" & vbCrLf
        strinter = strinter & "Los Santos Airport, Baggage Reclaim " & vbTab & "14 " & vbTab & "-1870.80 " & vbTab & "59.81 " & vbTab & "1056.25 " & vbTab & "only roof is solid, maybe some of floor too " & vbTab & "Cutscene in ""Opening Mission""" & vbCrLf
        strinter = strinter & "Pleasures Dome/Jizzy's " & vbTab & "3 " & vbTab & "-2637.69 " & vbTab & "1404.24 " & vbTab & "906.46 " & vbTab & "Club in San Fierro " & vbTab & "Cutscene & in Mission ""Ice Cold Killa""" & vbCrLf
        strinter = strinter & "RC Battlefield " & vbTab & "10 " & vbTab & "-1079.99 " & vbTab & "1061.58 " & vbTab & "1343.04 " & vbTab & "" & vbTab & "Mission ""New Model Army""" & vbCrLf
        strinter = strinter & "Ryders House " & vbTab & "2 " & vbTab & "2451.77 " & vbTab & "-1699.80 " & vbTab & "1013.51 " & vbTab & "House of Ryder, some objects not solid " & vbTab & "Cutscenes" & vbCrLf
        strinter = strinter & "San Fierro Garage Interior " & vbTab & "1 " & vbTab & "-2042.42 " & vbTab & "178.59 " & vbTab & "28.84 " & vbTab & "Interior of your Garage in Doherty. Locked Camera Position " & vbTab & "Cutscenes" & vbCrLf
        strinter = strinter & "Sweets House " & vbTab & "1 " & vbTab & "2535.83 " & vbTab & "-1674.32 " & vbTab & "1015.50 " & vbTab & "House of your brother Sweet, some floors/walls & objects not solid " & vbTab & "Cutscenes" & vbCrLf
        strinter = strinter & "Welcome Pump, The " & vbTab & "1 " & vbTab & "681.66 " & vbTab & "-453.32 " & vbTab & "-25.61 " & vbTab & "Truck Stop Dinner where you meet Catalina. Entrance Area not solid " & vbTab & "Cutscene in ""First Date""" & vbCrLf
        strinter = strinter & "Woozies Apartment " & vbTab & "1 " & vbTab & "-2158.72 " & vbTab & "641.29 " & vbTab & "1052.38 " & vbTab & "Appartment where you meet Woozie few times during Missions in San Fierro. Does also include Woozie's betting shop " & vbTab & "Cutscenes" & vbCrLf
        strinter = strinter & "8 Track Stadium " & vbTab & "7 " & vbTab & "-1395.958 " & vbTab & "-208.197 " & vbTab & "1051.170 " & vbTab & "Figure-8 race track " & vbTab & "Stadium" & vbCrLf
        strinter = strinter & "Dirt Bike Stadium " & vbTab & "4 " & vbTab & "-1424.9319 " & vbTab & "-664.5869 " & vbTab & "1059.8585 " & vbTab & "Dirt Bike Stadium " & vbTab & "Stadium" & vbCrLf
        strinter = strinter & vbCrLf
        ' This notice is free text between sections, set off by the empty line before it, and has
        ' no tab-separated cells.
        strinter = strinter & "Notice: The Interiors in universe 0 are opened in SA:MP, but not when you start Singleplayer Missions." & vbCrLf
        strinter = strinter & "[edit]" & vbCrLf
        strinter = strinter & "Safe Houses" & vbCrLf
        strinter = strinter & "Interior " & vbTab & "Universe ID " & vbTab & "X " & vbTab & "Y " & vbTab & "Z " & vbTab & "Description " & vbTab & "Location" & vbCrLf
        strinter = strinter & "Golden Bed Motel Room " & vbTab & "9 " & vbTab & "2251.85 " & vbTab & "-1138.16 " & vbTab & "1050.63 " & vbTab & "Safe House Group 3 " & vbTab & " ?" & vbCrLf
        strinter = strinter & "Hashbury House " & vbTab & "10 " & vbTab & "2260.76 " & vbTab & "-1210.45 " & vbTab & "1049.02 " & vbTab & "Safe House Group 4 " & vbTab & "Hashburry, San Fierro" & vbCrLf
        strinter = strinter & "Johnsons House, The " & vbTab & "3 " & vbTab & "2496.65 " & vbTab & "-1696.55 " & vbTab & "1014.74 " & vbTab & "House of CJ's family where his mum has been murdered " & vbTab & "Ganton, Los Santos" & vbCrLf
        strinter = strinter & "Madd Doggs Mansion " & vbTab & "5 " & vbTab & "1299.14 " & vbTab & "-794.77 " & vbTab & "1084.00 " & vbTab & "The large mansion you get at the end of Las Venturas Storyline Section. Also part of mission ""Madd Doggs Rhymes"" " & vbTab & "Mulholland, Los Santos" & vbCrLf
        strinter = strinter & "Red Bed Motel Room " & vbTab & "10 " & vbTab & "2262.83 " & vbTab & "-1137.71 " & vbTab & "1050.63 " & vbTab & "Safe House Group 4 " & vbTab & " ?" & vbCrLf
        strinter = strinter & "Verdant Bluffs Safehouse " & vbTab & "9 " & vbTab & "2365.42 " & vbTab & "-1131.85 " & vbTab & "1050.88 " & vbTab & "" & vbTab & "Verdant Bluffs, Las Venturas" & vbCrLf
        strinter = strinter & "Zeros RC Shop " & vbTab & "6 " & vbTab & "-2240.00 " & vbTab & "131.00 " & vbTab & "1035.40 " & vbTab & "The Shop you can buy and start missions from " & vbTab & "Garcia, San Fierro" & vbCrLf
        strinter = strinter & "[edit]" & vbCrLf
        strinter = strinter & "Unused Interiors" & vbCrLf
        strinter = strinter & "Interior " & vbTab & "Universe ID " & vbTab & "X " & vbTab & "Y " & vbTab & "Z " & vbTab & "Description " & vbTab & "Location" & vbCrLf
        strinter = strinter & "SF Police Department " & vbTab & "10 " & vbTab & "246.40 " & vbTab & "110.84 " & vbTab & "1003.22 " & vbTab & "" & vbTab & "Not used" & vbCrLf
        strinter = strinter & "Unused Safe House " & vbTab & "12 " & vbTab & "2324.33 " & vbTab & "-1144.79 " & vbTab & "1050.71 " & vbTab & "Large modern unused Safehouse " & vbTab & "Not used" & vbCrLf
        strinter = strinter & "[edit]" & vbCrLf
        strinter = strinter & "Shops, Casinos" & vbCrLf
        strinter = strinter & "Interior " & vbTab & "Universe ID " & vbTab & "X " & vbTab & "Y " & vbTab & "Z " & vbTab & "Description " & vbTab & "Location" & vbCrLf
        strinter = strinter & "Tattoos " & vbTab & "16 " & vbTab & "-203.0764 " & vbTab & "-24.1658 " & vbTab & "1002.2734 " & vbTab & "Tattoo shop " & vbTab & "Idlewood,LS" & vbCrLf
        strinter = strinter & "Burger Shot " & vbTab & "10 " & vbTab & "363.4129 " & vbTab & "-74.5786 " & vbTab & "1001.5078 " & vbTab & "Burger king " & vbTab & "Vinewood, LS" & vbCrLf
        strinter = strinter & "Well Stacked Pizza " & vbTab & "5 " & vbTab & "372.3520 " & vbTab & "-131.6510 " & vbTab & "1001.4922 " & vbTab & "Well Stacked Pizza " & vbTab & "Los Santos?" & vbCrLf
        strinter = strinter & "Cluckin' Bell " & vbTab & "9 " & vbTab & "365.7158 " & vbTab & "-9.8873 " & vbTab & "1001.8516 " & vbTab & "Cluckin' Bell " & vbTab & "San Fierro, Downtown" & vbCrLf
        strinter = strinter & "Caligulas " & vbTab & "1 " & vbTab & "2233.8032 " & vbTab & "1712.2303 " & vbTab & "1011.7632 " & vbTab & "Casino " & vbTab & "Las Venturas" & vbCrLf
        strinter = strinter & "4 Dragons " & vbTab & "10 " & vbTab & "2016.2699 " & vbTab & "1017.7790 " & vbTab & "996.8750 " & vbTab & "Casino " & vbTab & "Las Venturas" & vbCrLf
        strinter = strinter & "[edit]" & vbCrLf
        strinter = strinter & "Modding shops" & vbCrLf
        strinter = strinter & vbCrLf
        ' The note sits between the section title and the column-header line, so this section's
        ' header comes after an empty line and the note rather than right after the title.
        strinter = strinter & "Note: Garage doors not ""Solid"" & All transfenders use same information" & vbCrLf
        strinter = strinter & "Interior " & vbTab & "Universe ID " & vbTab & "X " & vbTab & "Y " & vbTab & "Z " & vbTab & "Description " & vbTab & "Location" & vbCrLf
        strinter = strinter & "Loco Low " & vbTab & "2 " & vbTab & "616.7820 " & vbTab & "-74.8151 " & vbTab & "997.6350 " & vbTab & "Modding shop " & vbTab & "Los Santos" & vbCrLf
        strinter = strinter & "Wheel Arch Angels " & vbTab & "3 " & vbTab & "615.2851 " & vbTab & "-124.2390 " & vbTab & "997.6350 " & vbTab & "Modding shop " & vbTab & "San Fierro" & vbCrLf
        strinter = strinter & "Transfender "
        ' The caption becomes Form2's title text, and the call returns only after Form2 is closed.
        showidbox(strinter, "IDBOX -[INTERIOR ID's]")
    End Sub

    ''' <summary>
    ''' Builds the weapon list as lines of comma-separated Name[ID n] entries with an empty line
    ''' between rows, then shows it through showidbox. Entries are grouped loosely and not sorted by
    ''' ID, so a weapon is found by name; the last row has no trailing line break.
    ''' </summary>
    Private Sub wInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wInfo.Click
        Dim strC As String
        strC = "Fists[ID 0] , Brass Knuckles[ID 1] , Golf Club[ID 2], Nightstick[ID 3]" & vbCrLf
        strC = strC & vbCrLf
        strC = strC & "Knife[ID 4] , Baseball Bat[ID 5] , Shovel[ID 6], Pool Cue[ID 7]" & vbCrLf
        strC = strC & vbCrLf
        strC = strC & "Katana[ID 8] , Chainsaw[ID 9] , Cane[ID 15], Pistol[ID 22]" & vbCrLf
        strC = strC & vbCrLf
        strC = strC & "Silenced Pistol[ID 23] , Desert Eagle[ID 24] , Shotgun[ID 25], Sawn-off[ID 26]" & vbCrLf
        strC = strC & vbCrLf
        strC = strC & "Vibrator[ID 12] , Flowers[ID 14] , Night-Vision Goggles[ID 44]" & vbCrLf
        strC = strC & vbCrLf
        strC = strC & "Infrared Goggles[ID 45] , Parachute[ID 46] , Satchel Detonator[ID 40]" & vbCrLf
        strC = strC & vbCrLf
        strC = strC & "Spaz-12[ID 27] , UZI[ID 28] , MP5[ID 29], Tec-9[ID 32], Ak-47[ID 30]" & vbCrLf
        strC = strC & vbCrLf
        strC = strC & "M4[ID 31] , Country Rifle[ID 33] , Sniper Rifle[ID 34], Rocket Launcher[ID 35]" & vbCrLf
        strC = strC & vbCrLf
        strC = strC & "Heat-Seeking RPG[ID 36] , Flamethrower[ID 37] , Minigun[ID 38], Grenade[ID 16]" & vbCrLf
        strC = strC & vbCrLf
        strC = strC & "Tear Gas[ID 17] , Molotov Cocktails[ID 18] , Satchel Charges[ID 39], Spraycan[ID 41]" & vbCrLf
        strC = strC & vbCrLf
        strC = strC & "Fire Extinguisher[ID 42] , Camera[ID 43] , Long Purple Dildo[ID 10], Short Tan Dildo[ID 11]"
        showidbox(strC, "IDBOX -[Weapon ID's]")
    End Sub

    ''' <summary>
    ''' Shows fixed about text in an information-style message box; it reads and changes no form
    ''' state.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim BoxText As String
        BoxText = "-=======ABOUT=============-" & vbCrLf
        BoxText = BoxText & "-= This Tool Made By ZenmeNix =-" & vbCrLf
        BoxText = BoxText & "-==========================-" & vbCrLf
        BoxText = BoxText & "-= Easy CMD Maker ==========-" & vbCrLf
        BoxText = BoxText & "-= author@mail.example=====-" & vbCrLf
        BoxText = BoxText & "-= ICQ 000 000 000===========-" & vbCrLf
        BoxText = BoxText & "-==========================-"
        MsgBox(BoxText, MsgBoxStyle.Information, "About")
    End Sub
End Class
End Namespace
