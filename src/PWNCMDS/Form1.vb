' Generates the source text of a slash-command handler for a game-server script from the choices
' on this form, and shows reference tables of interior and weapon IDs. Button1_Click reads the
' command name, the option check boxes and their text boxes. It appends one block of script source
' per ticked option in a fixed order and writes the result to TextBox1. The two info buttons each
' build one long string and pass it to showidbox, which loads it into the default Form2 instance
' and shows that form modally. Form3 is shared state: Button3 opens it, and the message step of
' the generator reads its txtColorCode text.
Namespace PWNCMDS
''' <summary>
''' Every value the handlers use is read from controls at click time. Nothing carries over between
''' clicks except what the controls and Form3 still hold.
''' </summary>
Public Class Form1


    ''' <summary>
    ''' Builds the whole handler as one string: an opening test on the command name, then the
    ''' optional blocks, then a closing "return 1;" and brace. The block order is set by the code
    ''' below, not by the order in which boxes were ticked. Example: command "heal" with only aCheck
    ''' ticked gives the lines if(strcmp(cmd, "/heal", true) == 0), {, if(!IsPlayerAdmin(playerid)),
    ''' {, // Message, return 1;, }, return 1;, } in that order.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only the command name is tested for emptiness. An empty option field still produces
        ' output; for example, intCheck with a blank iID writes SetPlayerInterior(playerid,);.
        If cCMD.Text = "" Then
            MsgBox("Please Enter Command!", MsgBoxStyle.Exclamation, "")
        Else
            Dim strCmd As String

            ' The slash is added here, so the name is typed without it. Chr(34) supplies the
            ' double quotes around the literal, and the third strcmp argument is written as the
            ' literal true every time. The line ends with a tab and then a newline.
            strCmd = "if(strcmp(cmd, " & Chr(34) & "/" & cCMD.Text & _
                Chr(34) & ", true) == 0)" & vbTab & vbNewLine

            ' Each optional block below starts with its own vbNewLine and ends without one. This
            ' puts each block on a fresh line after the brace or after the previous block. The
            ' final closing lines follow the same rule.
            strCmd = strCmd & "{"

            ' The admin test is emitted before every other block, so in the generated code a
            ' player failing IsPlayerAdmin reaches the early return before any later action runs.
            ' The refusal block contains a literal "// Message" comment line ahead of its return.
            If aCheck.Checked Then
                strCmd = strCmd & vbNewLine & "if(!IsPlayerAdmin(playerid))" & vbNewLine
                strCmd = strCmd & "{" + vbNewLine + "// Message" + vbNewLine + "return 1;" + vbNewLine + "}"
            End If
            ' VTTRUE.Text is inserted unchanged as the second argument.
            If vCheck.Checked Then
                strCmd = strCmd & vbNewLine & "SetPlayerVirtualWorld(playerid," & VTTRUE.Text & ");"
            End If

            ' pCheck moves only the player. Its coordinates come from pLocation, the same box the
            ' cCheck block uses. The CheckedChanged handlers stop both boxes from being ticked
            ' through the form, so normally only one of the two blocks consumes pLocation.
            If pCheck.Checked Then
                strCmd = strCmd & vbNewLine & "SetPlayerPos(playerid," & pLocation.Text & ");"
            End If

            ' Emits a branch on the player state. When GetPlayerState returns 2, the vehicle is
            ' moved to pLocation and PutPlayerInVehicle is called for the same vehicle; otherwise
            ' only the player is moved.
            If cCheck.Checked Then
                ' The variable name mycar is fixed, so each generated handler that includes this
                ' block declares it once, from GetPlayerVehicleID.
                strCmd = strCmd & vbNewLine & "new mycar = GetPlayerVehicleID(playerid);" & vbNewLine
                strCmd = strCmd & "if (GetPlayerState(playerid) == 2)" & vbNewLine
                strCmd = strCmd & "{" & vbNewLine
                ' pLocation.Text is written once in each branch, so both branches use the same
                ' coordinates.
                strCmd = strCmd & "SetVehiclePos(mycar," & pLocation.Text & ");" & vbNewLine
                strCmd = strCmd & "PutPlayerInVehicle(playerid,mycar,0);" & vbNewLine
                strCmd = strCmd & "}" & vbNewLine
                ' The else branch repeats pCheck's SetPlayerPos call, so with cCheck ticked the
                ' on-foot case is covered as well.
                strCmd = strCmd & "else" & vbNewLine
                strCmd = strCmd & "{" & vbNewLine
                strCmd = strCmd & "SetPlayerPos(playerid," & pLocation.Text & ");" & vbNewLine
                strCmd = strCmd & "}"
            End If

            ' wID.Text is inserted verbatim after playerid. Any commas it contains become argument
            ' separators in the output.
            If wCheck.Checked Then
                strCmd = strCmd & vbNewLine & "GivePlayerWeapon(playerid," & wID.Text & ");"
            End If

            ' carDef.Text is inserted directly as the vehicle argument, with no variable declared
            ' and 0 as the last argument, unlike the cCheck block.
            If incarCheck.Checked Then
                strCmd = strCmd & vbNewLine & "PutPlayerInVehicle(playerid," & carDef.Text & ",0);"
            End If

            ' iID.Text becomes the interior argument unchanged.
            If intCheck.Checked Then
                strCmd = strCmd & vbNewLine & "SetPlayerInterior(playerid," & iID.Text & ");"
            End If

            ' The colour argument is read from Form3's txtColorCode, not from this form, so
            ' whatever that box holds when Button1 is clicked is used. The message text is placed
            ' unchanged between two Chr(34) quotes.
            If sCheck.Checked Then
                strCmd = strCmd & vbNewLine & "SendClientMessage(playerid," & Form3.txtColorCode.Text & "," & _
                    Chr(34) & sMessage.Text & Chr(34) & ");"
            End If

            ' The closing return and brace are appended after all optional blocks, so they always
            ' end the output, even when nothing is ticked. Example: command "go" with no options
            ' gives four lines: the strcmp test, "{", "return 1;" and "}". With string operands,
            ' "+" and "&" both concatenate.
            TextBox1.Text = strCmd & vbNewLine & "return 1;" + vbNewLine + "}"
        End If
    End Sub
    ''' <summary>
    ''' Loads the given text and title into the default Form2 instance and then shows it. Each call
    ''' overwrites whatever the previous call left in Form2.
    ''' </summary>
    Public Function showidbox(ByVal Text As String, ByVal Caption As String)
        Form2.Text = Caption
        Form2.TextBox1.Text = Text
        ' ShowDialog is modal, so the calling click handler resumes only after Form2 is closed.
        Form2.ShowDialog()
    End Function
    Private Sub Genez_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckS_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckS.Tick
    End Sub
    ''' <summary>
    ''' Keeps pCheck and cCheck from being ticked together: whichever was ticked first wins, and
    ''' ticking the other is undone at once. Setting Checked to False raises this event again. At
    ''' that point cCheck is still ticked and pCheck is already false, so the assignment changes
    ''' nothing and the re-entry stops there.
    ''' </summary>
    Private Sub pCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pCheck.CheckedChanged
        If cCheck.Checked = True Then
            pCheck.Checked = False
        End If

    End Sub
    ''' <summary>
    ''' Mirrors pCheck_CheckedChanged. With pCheck already ticked, ticking cCheck is reverted, which
    ''' re-enters this handler once with no further effect.
    ''' </summary>
    Private Sub cCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cCheck.CheckedChanged
        If pCheck.Checked = True Then
            cCheck.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Builds a reference table as one string and shows it through showidbox. The text is grouped
    ''' into sections separated by "[edit]" lines. Each section has a title and a header row,
    ''' followed by one row per entry. ControlChars.Tab separates columns and vbNewLine ends each
    ''' row.
    ''' </summary>
    Private Sub iInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iInfo.Click
        Dim sDlg As String
        ' Rows mix + and &. Because every operand is a String, both act as concatenation. Empty
        ' cells are written as "" between tabs, so rows with a blank description keep the same
        ' column count as the rest.
        sDlg = " 24/7's" & vbNewLine
        sDlg = sDlg & "Interior " + ControlChars.Tab + "Universe ID " + ControlChars.Tab + "X " + ControlChars.Tab + "Y " + ControlChars.Tab + "Z " + ControlChars.Tab + "Description " + ControlChars.Tab + "Singleplayer" & vbNewLine
        ' In this section a single cell can hold three comma-separated values. They stay inside
        ' one tab-delimited column.
        sDlg = sDlg & "24/7 1 " + ControlChars.Tab + "17 " + ControlChars.Tab + "-25.884499,-35.0952,-3.3979 " + ControlChars.Tab + "-185.868988,-188.7431,-167.9059 " + ControlChars.Tab + "1003.549988,1002.5469,1008.7656 " + ControlChars.Tab + "Big - L-shaped - NO EXIT " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "24/7 2 " + ControlChars.Tab + "10 " + ControlChars.Tab + "6.091180,-13.1705,10.8973 " + ControlChars.Tab + "-29.271898,-32.5796,-73.7699 " + ControlChars.Tab + "1003.549988,1002.5494,1008.8979 " + ControlChars.Tab + "Big - Oblong - NO EXIT " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "24/7 3 " + ControlChars.Tab + "18 " + ControlChars.Tab + "-30.946699,-39.2296,-12.9542 " + ControlChars.Tab + "-89.609596,-92.6993,-73.7699 " + ControlChars.Tab + "1003.549988,1002.5469,1008.9487 " + ControlChars.Tab + "Med - Square " + ControlChars.Tab + "Creek, LV" & vbNewLine
        sDlg = sDlg & "24/7 4 " + ControlChars.Tab + "16 " + ControlChars.Tab + "-25.132599,-39.1961,-14.0429 " + ControlChars.Tab + "-139.066986,-142.2416,-122.4566 " + ControlChars.Tab + "1003.549988,1002.5469,1008.3311 " + ControlChars.Tab + "Med - Square - NO EXIT " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "24/7 5 " + ControlChars.Tab + "4 " + ControlChars.Tab + "-27.312300,-36.9258,-25.8106 " + ControlChars.Tab + "-29.277599,-32.1881,-1.8185 " + ControlChars.Tab + "1003.549988,1002.5573,1009.0845 " + ControlChars.Tab + "Sml - Long " + ControlChars.Tab + "Mulholland" & vbNewLine
        sDlg = sDlg & "24/7 6 " + ControlChars.Tab + "6 " + ControlChars.Tab + "-26.691599,-37.4347,-16.2656 " + ControlChars.Tab + "-55.714897,-58.9940,-48.4956 " + ControlChars.Tab + "1003.549988,1002.5469,1008.7020 " + ControlChars.Tab + "Sml - Square " + ControlChars.Tab + "Whetstone" & vbNewLine
        sDlg = sDlg & "[edit]" & vbNewLine
        sDlg = sDlg & "Airports/Aeroplane's" & vbNewLine
        sDlg = sDlg & "Interior " + ControlChars.Tab + "Universe ID " + ControlChars.Tab + "X " + ControlChars.Tab + "Y " + ControlChars.Tab + "Z " + ControlChars.Tab + "Description " + ControlChars.Tab + "Singleplayer" & vbNewLine
        sDlg = sDlg & "Francis Intn'l Airport - Ticket sales " + ControlChars.Tab + "14 " + ControlChars.Tab + "-1827.147338 " + ControlChars.Tab + "7.207418 " + ControlChars.Tab + "1061.143554 " + ControlChars.Tab + "Francis Int. Airport (Front Exterior & Ticket Sales) " + ControlChars.Tab + "Starting Cutscene" & vbNewLine
        sDlg = sDlg & "Francis Intn'l Airport - Baggage claim " + ControlChars.Tab + "14 " + ControlChars.Tab + "-1855.568725 " + ControlChars.Tab + "41.263156 " + ControlChars.Tab + "1061.143554 " + ControlChars.Tab + "Francis Int. Airport (Baggage Claim) " + ControlChars.Tab + "Starting Cutscene" & vbNewLine
        ' Chr(34) inserts literal double quotes around the quoted name inside the last cell.
        sDlg = sDlg & "Shamal cabin " + ControlChars.Tab + "1 " + ControlChars.Tab + "2.384830 " + ControlChars.Tab + "33.103397 " + ControlChars.Tab + "1199.849976 " + ControlChars.Tab + "Shamal plane interior where you fight with Mafia " + ControlChars.Tab + "Mission " + Chr(34) & "Free Fall" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "Andromada cargo hold " + ControlChars.Tab + "9 " + ControlChars.Tab + "315.856170 " + ControlChars.Tab + "1024.496459 " + ControlChars.Tab + "1949.797363 " + ControlChars.Tab + "Interior of the Andromeda Plane used in Area51 Breakine " + ControlChars.Tab + "Mission " + Chr(34) & "Stowaway" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "[edit]" & vbNewLine
        sDlg = sDlg & "Ammunation's" & vbNewLine
        sDlg = sDlg & "Interior " + ControlChars.Tab + "Universe ID " + ControlChars.Tab + "X " + ControlChars.Tab + "Y " + ControlChars.Tab + "Z " + ControlChars.Tab + "Description " + ControlChars.Tab + "Singleplayer" & vbNewLine
        sDlg = sDlg & "Ammunation 1 " + ControlChars.Tab + "1 " + ControlChars.Tab + "286.148987 " + ControlChars.Tab + "-40.644398 " + ControlChars.Tab + "1001.569946 " + ControlChars.Tab + "" + ControlChars.Tab + "Ocean Flats, SF" & vbNewLine
        sDlg = sDlg & "Ammunation 2 " + ControlChars.Tab + "4 " + ControlChars.Tab + "286.800995 " + ControlChars.Tab + "-82.547600 " + ControlChars.Tab + "1001.539978 " + ControlChars.Tab + "" + ControlChars.Tab + "Palomino Creek, LV" & vbNewLine
        sDlg = sDlg & "Ammunation 3 " + ControlChars.Tab + "6 " + ControlChars.Tab + "296.919983 " + ControlChars.Tab + "-108.071999 " + ControlChars.Tab + "1001.569946 " + ControlChars.Tab + "" + ControlChars.Tab + "Angel Pine, SF" & vbNewLine
        sDlg = sDlg & "Ammunation 4 " + ControlChars.Tab + "7 " + ControlChars.Tab + "314.820984 " + ControlChars.Tab + "-141.431992 " + ControlChars.Tab + "999.661987 " + ControlChars.Tab + "2 Stories, with Booth and Range " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "Ammunation 5 " + ControlChars.Tab + "6 " + ControlChars.Tab + "316.524994 " + ControlChars.Tab + "-167.706985 " + ControlChars.Tab + "999.661987 " + ControlChars.Tab + "" + ControlChars.Tab + "El Quebrados, LV" & vbNewLine
        sDlg = sDlg & "Booth " + ControlChars.Tab + "7 " + ControlChars.Tab + "302.292877 " + ControlChars.Tab + "-143.139099 " + ControlChars.Tab + "1004.062500 " + ControlChars.Tab + "Ammunation Booth from Ammunation 4 " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "Range " + ControlChars.Tab + "7 " + ControlChars.Tab + "280.795104 " + ControlChars.Tab + "-135.203353 " + ControlChars.Tab + "1004.062500 " + ControlChars.Tab + "Ammunation Range from Ammunation 4 " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "[edit]" & vbNewLine
        sDlg = sDlg & "Burglary Houses" & vbNewLine
        sDlg = sDlg & "Interior " + ControlChars.Tab + "Universe ID " + ControlChars.Tab + "X " + ControlChars.Tab + "Y " + ControlChars.Tab + "Z " + ControlChars.Tab + "Description " + ControlChars.Tab + "Singleplayer" & vbNewLine
        sDlg = sDlg & "House 1 " + ControlChars.Tab + "3 " + ControlChars.Tab + "235.508994 " + ControlChars.Tab + "1189.169897 " + ControlChars.Tab + "1080.339966 " + ControlChars.Tab + "Large/2 story/3 bedrooms/clone of House 9 " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "House 2 " + ControlChars.Tab + "2 " + ControlChars.Tab + "225.756989 " + ControlChars.Tab + "1240.000000 " + ControlChars.Tab + "1082.149902 " + ControlChars.Tab + "Medium/1 story/1 bedroom " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "House 3 " + ControlChars.Tab + "1 " + ControlChars.Tab + "223.043991 " + ControlChars.Tab + "1289.259888 " + ControlChars.Tab + "1082.199951 " + ControlChars.Tab + "Small/1 story/1 bedroom " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "House 4 " + ControlChars.Tab + "7 " + ControlChars.Tab + "225.630997 " + ControlChars.Tab + "1022.479980 " + ControlChars.Tab + "1084.069946 " + ControlChars.Tab + "VERY Large/2 story/4 bedrooms " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "House 5 " + ControlChars.Tab + "15 " + ControlChars.Tab + "295.138977 " + ControlChars.Tab + "1474.469971 " + ControlChars.Tab + "1080.519897 " + ControlChars.Tab + "Small/1 story/2 bedrooms " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "House 6 " + ControlChars.Tab + "15 " + ControlChars.Tab + "328.493988 " + ControlChars.Tab + "1480.589966 " + ControlChars.Tab + "1084.449951 " + ControlChars.Tab + "Small/1 story/2 bedrooms " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "House 7 " + ControlChars.Tab + "15 " + ControlChars.Tab + "385.803986 " + ControlChars.Tab + "1471.769897 " + ControlChars.Tab + "1080.209961 " + ControlChars.Tab + "Small/1 story/1 bedroom/NO BATHROOM! " + ControlChars.Tab + "" & vbNewLine
        sDlg = sDlg & "[edit]" & vbNewLine
        sDlg = sDlg & "Interiors from Missions/Cutscenes" & vbNewLine
        sDlg = sDlg & "Interior " + ControlChars.Tab + "Universe ID " + ControlChars.Tab + "X " + ControlChars.Tab + "Y " + ControlChars.Tab + "Z " + ControlChars.Tab + "Description " + ControlChars.Tab + "Singleplayer" & vbNewLine
        sDlg = sDlg & "Atrium " + ControlChars.Tab + "18 " + ControlChars.Tab + "1726.18 " + ControlChars.Tab + "-1641.00 " + ControlChars.Tab + "20.23 " + ControlChars.Tab + "Located in LS, near LSPD " + ControlChars.Tab + "Mission " + Chr(34) & "Just Business" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "Big Smoke's Crack Palace " + ControlChars.Tab + "2 " + ControlChars.Tab + "2567.52 " + ControlChars.Tab + "-1294.59 " + ControlChars.Tab + "1063.25 " + ControlChars.Tab + "Crack Laboratory " + ControlChars.Tab + "Mission " + Chr(34) & "End of the Line" & Chr(34) & ", after that opened for visit" & vbNewLine
        sDlg = sDlg & "Bloodbowl Stadium " + ControlChars.Tab + "15 " + ControlChars.Tab + "-1394.20 " + ControlChars.Tab + "987.62 " + ControlChars.Tab + "1023.96 " + ControlChars.Tab + "" + ControlChars.Tab + "Arena Mission " + Chr(34) & "Bloodbowl" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "Burning Desire House " + ControlChars.Tab + "5 " + ControlChars.Tab + "2338.32 " + ControlChars.Tab + "-1180.61 " + ControlChars.Tab + "1027.98 " + ControlChars.Tab + "House from the mission, partly no textures even if solid. " + ControlChars.Tab + "Mission " + Chr(34) & "Burning Desire" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "Colonel Furhberger's " + ControlChars.Tab + "8 " + ControlChars.Tab + "2807.63 " + ControlChars.Tab + "-1170.15 " + ControlChars.Tab + "1025.57 " + ControlChars.Tab + "House you rob during a mission " + ControlChars.Tab + "Mission " + Chr(34) & "Home Invasion" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "Dillimore Gas Station " + ControlChars.Tab + "0 " + ControlChars.Tab + "664.19 " + ControlChars.Tab + "-570.73 " + ControlChars.Tab + "16.34 " + ControlChars.Tab + "Only South & West Wall + Floor solid " + ControlChars.Tab + "Mission " + Chr(34) & "Tanker Commander" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "Francis International Airport " + ControlChars.Tab + "14 " + ControlChars.Tab + "-1830.81 " + ControlChars.Tab + "16.83 " + ControlChars.Tab + "1061.14 " + ControlChars.Tab + "Front Exterior & Ticket Sale, visible floors are solid " + ControlChars.Tab + "Cutscene in " + Chr(34) & "Opening Mission" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "Jefferson Motel " + ControlChars.Tab + "15 " + ControlChars.Tab + "2220.26 " + ControlChars.Tab + "-1148.01 " + ControlChars.Tab + "1025.80 " + ControlChars.Tab + "Large Motel with lot of rooms " + ControlChars.Tab + "Mission " + Chr(34) & "Reuniting the Families" & Chr(34) & ", Jefferson, Los Santos" & vbNewLine
        sDlg = sDlg & "Kickstart Stadium " + ControlChars.Tab + "14 " + ControlChars.Tab + "-1410.72 " + ControlChars.Tab + "1591.16 " + ControlChars.Tab + "1052.53 " + ControlChars.Tab + "" + ControlChars.Tab + "Arena Mission " + Chr(34) & "Kickstart" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "Liberty City " + ControlChars.Tab + "1 " + ControlChars.Tab + "-750.80 " + ControlChars.Tab + "491.00 " + ControlChars.Tab + "1371.70 " + ControlChars.Tab + "Interior with parts of Liberty City, only Saint Marks Bistro and nearer surrounding solid " + ControlChars.Tab + "Mission " + Chr(34) & "Saint Marks Bistro" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "Los Santos Airport, Baggage Reclaim " + ControlChars.Tab + "14 " + ControlChars.Tab + "-1870.80 " + ControlChars.Tab + "59.81 " + ControlChars.Tab + "1056.25 " + ControlChars.Tab + "only roof is solid, maybe some of floor too " + ControlChars.Tab + "Cutscene in " + Chr(34) & "Opening Mission" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "Pleasures Dome/Jizzy's " + ControlChars.Tab + "3 " + ControlChars.Tab + "-2637.69 " + ControlChars.Tab + "1404.24 " + ControlChars.Tab + "906.46 " + ControlChars.Tab + "Club in San Fierro " + ControlChars.Tab + "Cutscene & in Mission " + Chr(34) & "Ice Cold Killa" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "RC Battlefield " + ControlChars.Tab + "10 " + ControlChars.Tab + "-1079.99 " + ControlChars.Tab + "1061.58 " + ControlChars.Tab + "1343.04 " + ControlChars.Tab + "" + ControlChars.Tab + "Mission " + Chr(34) & "New Model Army" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "Ryders House " + ControlChars.Tab + "2 " + ControlChars.Tab + "2451.77 " + ControlChars.Tab + "-1699.80 " + ControlChars.Tab + "1013.51 " + ControlChars.Tab + "House of Ryder, some objects not solid " + ControlChars.Tab + "Cutscenes" & vbNewLine
        sDlg = sDlg & "San Fierro Garage Interior " + ControlChars.Tab + "1 " + ControlChars.Tab + "-2042.42 " + ControlChars.Tab + "178.59 " + ControlChars.Tab + "28.84 " + ControlChars.Tab + "Interior of your Garage in Doherty. Locked Camera Position " + ControlChars.Tab + "Cutscenes" & vbNewLine
        sDlg = sDlg & "Sweets House " + ControlChars.Tab + "1 " + ControlChars.Tab + "2535.83 " + ControlChars.Tab + "-1674.32 " + ControlChars.Tab + "1015.50 " + ControlChars.Tab + "House of your brother Sweet, some floors/walls & objects not solid " + ControlChars.Tab + "Cutscenes" & vbNewLine
        sDlg = sDlg & "Welcome Pump, The " + ControlChars.Tab + "1 " + ControlChars.Tab + "681.66 " + ControlChars.Tab + "-453.32 " + ControlChars.Tab + "-25.61 " + ControlChars.Tab + "Truck Stop Dinner where you meet Catalina. Entrance Area not solid " + ControlChars.Tab + "Cutscene in " + Chr(34) & "First Date" & Chr(34) & "" & vbNewLine
        sDlg = sDlg & "Woozies Apartment " + ControlChars.Tab + "1 " + ControlChars.Tab + "-2158.72 " + ControlChars.Tab + "641.29 " + ControlChars.Tab + "1052.38 " + ControlChars.Tab + "Appartment where you meet Woozie few times during Missions in San Fierro. Does also include Woozie's betting shop " + ControlChars.Tab + "Cutscenes" & vbNewLine
        sDlg = sDlg & "8 Track Stadium " + ControlChars.Tab + "7 " + ControlChars.Tab + "-1395.958 " + ControlChars.Tab + "-208.197 " + ControlChars.Tab + "1051.170 " + ControlChars.Tab + "Figure-8 race track " + ControlChars.Tab + "Stadium" & vbNewLine
        sDlg = sDlg & "Dirt Bike Stadium " + ControlChars.Tab + "4 " + ControlChars.Tab + "-1424.9319 " + ControlChars.Tab + "-664.5869 " + ControlChars.Tab + "1059.8585 " + ControlChars.Tab + "Dirt Bike Stadium " + ControlChars.Tab + "Stadium" & vbNewLine
        ' A blank line and a notice line are inserted here as free text, not as a table row,
        ' before the next "[edit]" separator.
        sDlg = sDlg & vbNewLine
        sDlg = sDlg & "Notice: The Interiors in universe 0 are opened in SA:MP, but not when you start Singleplayer Missions." & vbNewLine
        sDlg = sDlg & "[edit]" & vbNewLine
        sDlg = sDlg & "Safe Houses" & vbNewLine
        ' From this section on, the last header column reads "Location" instead of "Singleplayer".
        sDlg = sDlg & "Interior " + ControlChars.Tab + "Universe ID " + ControlChars.Tab + "X " + ControlChars.Tab + "Y " + ControlChars.Tab + "Z " + ControlChars.Tab + "Description " + ControlChars.Tab + "Location" & vbNewLine
        sDlg = sDlg & "Golden Bed Motel Room " + ControlChars.Tab + "9 " + ControlChars.Tab + "2251.85 " + ControlChars.Tab + "-1138.16 " + ControlChars.Tab + "1050.63 " + ControlChars.Tab + "Safe House Group 3 " + ControlChars.Tab + " ?" & vbNewLine
        sDlg = sDlg & "Hashbury House " + ControlChars.Tab + "10 " + ControlChars.Tab + "2260.76 " + ControlChars.Tab + "-1210.45 " + ControlChars.Tab + "1049.02 " + ControlChars.Tab + "Safe House Group 4 " + ControlChars.Tab + "Hashburry, San Fierro" & vbNewLine
        sDlg = sDlg & "Johnsons House, The " + ControlChars.Tab + "3 " + ControlChars.Tab + "2496.65 " + ControlChars.Tab + "-1696.55 " + ControlChars.Tab + "1014.74 " + ControlChars.Tab + "House of CJ's family where his mum has been murdered " + ControlChars.Tab + "Ganton, Los Santos" & vbNewLine
        sDlg = sDlg & "Madd Doggs Mansion " + ControlChars.Tab + "5 " + ControlChars.Tab + "1299.14 " + ControlChars.Tab + "-794.77 " + ControlChars.Tab + "1084.00 " + ControlChars.Tab + "The large mansion you get at the end of Las Venturas Storyline Section. Also part of mission " + Chr(34) & "Madd Doggs Rhymes" & Chr(34) & " " + ControlChars.Tab + "Mulholland, Los Santos" & vbNewLine
        sDlg = sDlg & "Red Bed Motel Room " + ControlChars.Tab + "10 " + ControlChars.Tab + "2262.83 " + ControlChars.Tab + "-1137.71 " + ControlChars.Tab + "1050.63 " + ControlChars.Tab + "Safe House Group 4 " + ControlChars.Tab + " ?" & vbNewLine
        sDlg = sDlg & "Verdant Bluffs Safehouse " + ControlChars.Tab + "9 " + ControlChars.Tab + "2365.42 " + ControlChars.Tab + "-1131.85 " + ControlChars.Tab + "1050.88 " + ControlChars.Tab + "" + ControlChars.Tab + "Verdant Bluffs, Las Venturas" & vbNewLine
        sDlg = sDlg & "Zeros RC Shop " + ControlChars.Tab + "6 " + ControlChars.Tab + "-2240.00 " + ControlChars.Tab + "131.00 " + ControlChars.Tab + "1035.40 " + ControlChars.Tab + "The Shop you can buy and start missions from " + ControlChars.Tab + "Garcia, San Fierro" & vbNewLine
        sDlg = sDlg & "[edit]" & vbNewLine
        sDlg = sDlg & "Unused Interiors" & vbNewLine
        sDlg = sDlg & "Interior " + ControlChars.Tab + "Universe ID " + ControlChars.Tab + "X " + ControlChars.Tab + "Y " + ControlChars.Tab + "Z " + ControlChars.Tab + "Description " + ControlChars.Tab + "Location" & vbNewLine
        sDlg = sDlg & "SF Police Department " + ControlChars.Tab + "10 " + ControlChars.Tab + "246.40 " + ControlChars.Tab + "110.84 " + ControlChars.Tab + "1003.22 " + ControlChars.Tab + "" + ControlChars.Tab + "Not used" & vbNewLine
        sDlg = sDlg & "Unused Safe House " + ControlChars.Tab + "12 " + ControlChars.Tab + "2324.33 " + ControlChars.Tab + "-1144.79 " + ControlChars.Tab + "1050.71 " + ControlChars.Tab + "Large modern unused Safehouse " + ControlChars.Tab + "Not used" & vbNewLine
        sDlg = sDlg & "[edit]" & vbNewLine
        sDlg = sDlg & "Shops, Casinos" & vbNewLine
        sDlg = sDlg & "Interior " + ControlChars.Tab + "Universe ID " + ControlChars.Tab + "X " + ControlChars.Tab + "Y " + ControlChars.Tab + "Z " + ControlChars.Tab + "Description " + ControlChars.Tab + "Location" & vbNewLine
        sDlg = sDlg & "Tattoos " + ControlChars.Tab + "16 " + ControlChars.Tab + "-203.0764 " + ControlChars.Tab + "-24.1658 " + ControlChars.Tab + "1002.2734 " + ControlChars.Tab + "Tattoo shop " + ControlChars.Tab + "Idlewood,LS" & vbNewLine
        sDlg = sDlg & "Burger Shot " + ControlChars.Tab + "10 " + ControlChars.Tab + "363.4129 " + ControlChars.Tab + "-74.5786 " + ControlChars.Tab + "1001.5078 " + ControlChars.Tab + "Burger king " + ControlChars.Tab + "Vinewood, LS" & vbNewLine
        sDlg = sDlg & "Well Stacked Pizza " + ControlChars.Tab + "5 " + ControlChars.Tab + "372.3520 " + ControlChars.Tab + "-131.6510 " + ControlChars.Tab + "1001.4922 " + ControlChars.Tab + "Well Stacked Pizza " + ControlChars.Tab + "Los Santos?" & vbNewLine
        sDlg = sDlg & "Cluckin' Bell " + ControlChars.Tab + "9 " + ControlChars.Tab + "365.7158 " + ControlChars.Tab + "-9.8873 " + ControlChars.Tab + "1001.8516 " + ControlChars.Tab + "Cluckin' Bell " + ControlChars.Tab + "San Fierro, Downtown" & vbNewLine
        sDlg = sDlg & "Caligulas " + ControlChars.Tab + "1 " + ControlChars.Tab + "2233.8032 " + ControlChars.Tab + "1712.2303 " + ControlChars.Tab + "1011.7632 " + ControlChars.Tab + "Casino " + ControlChars.Tab + "Las Venturas" & vbNewLine
        sDlg = sDlg & "4 Dragons " + ControlChars.Tab + "10 " + ControlChars.Tab + "2016.2699 " + ControlChars.Tab + "1017.7790 " + ControlChars.Tab + "996.8750 " + ControlChars.Tab + "Casino " + ControlChars.Tab + "Las Venturas" & vbNewLine
        sDlg = sDlg & "[edit]" & vbNewLine
        sDlg = sDlg & "Modding shops" & vbNewLine
        sDlg = sDlg & vbNewLine
        ' This note sits between a blank line and the header row, so it appears above that
        ' section's columns.
        sDlg = sDlg & "Note: Garage doors not " + Chr(34) & "Solid" & Chr(34) & " & All transfenders use same information" & vbNewLine
        sDlg = sDlg & "Interior " + ControlChars.Tab + "Universe ID " + ControlChars.Tab + "X " + ControlChars.Tab + "Y " + ControlChars.Tab + "Z " + ControlChars.Tab + "Description " + ControlChars.Tab + "Location" & vbNewLine
        sDlg = sDlg & "Loco Low " + ControlChars.Tab + "2 " + ControlChars.Tab + "616.7820 " + ControlChars.Tab + "-74.8151 " + ControlChars.Tab + "997.6350 " + ControlChars.Tab + "Modding shop " + ControlChars.Tab + "Los Santos" & vbNewLine
        sDlg = sDlg & "Wheel Arch Angels " + ControlChars.Tab + "3 " + ControlChars.Tab + "615.2851 " + ControlChars.Tab + "-124.2390 " + ControlChars.Tab + "997.6350 " + ControlChars.Tab + "Modding shop " + ControlChars.Tab + "San Fierro" & vbNewLine
        ' The final line holds only a name, with no further columns and no trailing newline, so
        ' the dialog text ends there.
        sDlg = sDlg & "Transfender "
        ' The caption passed here becomes Form2's window title.
        Call showidbox(sDlg, "IDBOX -[INTERIOR ID's]")
    End Sub

    ''' <summary>
    ''' Builds a plain-text list of names with their IDs in brackets and shows it through showidbox.
    ''' Each line holds three to five entries, with a blank line between lines. The entries are not
    ''' in ID order, so a reader scans by name.
    ''' </summary>
    Private Sub wInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wInfo.Click
        Dim sDlg As String

        sDlg = "Fists[ID 0] , Brass Knuckles[ID 1] , Golf Club[ID 2], Nightstick[ID 3]" & vbNewLine
        sDlg = sDlg & vbNewLine
        sDlg = sDlg & "Knife[ID 4] , Baseball Bat[ID 5] , Shovel[ID 6], Pool Cue[ID 7]" & vbNewLine
        sDlg = sDlg & vbNewLine
        sDlg = sDlg & "Katana[ID 8] , Chainsaw[ID 9] , Cane[ID 15], Pistol[ID 22]" & vbNewLine
        sDlg = sDlg & vbNewLine
        sDlg = sDlg & "Silenced Pistol[ID 23] , Desert Eagle[ID 24] , Shotgun[ID 25], Sawn-off[ID 26]" & vbNewLine
        sDlg = sDlg & vbNewLine
        sDlg = sDlg & "Vibrator[ID 12] , Flowers[ID 14] , Night-Vision Goggles[ID 44]" & vbNewLine
        sDlg = sDlg & vbNewLine
        sDlg = sDlg & "Infrared Goggles[ID 45] , Parachute[ID 46] , Satchel Detonator[ID 40]" & vbNewLine
        sDlg = sDlg & vbNewLine
        sDlg = sDlg & "Spaz-12[ID 27] , UZI[ID 28] , MP5[ID 29], Tec-9[ID 32], Ak-47[ID 30]" & vbNewLine
        sDlg = sDlg & vbNewLine
        sDlg = sDlg & "M4[ID 31] , Country Rifle[ID 33] , Sniper Rifle[ID 34], Rocket Launcher[ID 35]" & vbNewLine
        sDlg = sDlg & vbNewLine
        sDlg = sDlg & "Heat-Seeking RPG[ID 36] , Flamethrower[ID 37] , Minigun[ID 38], Grenade[ID 16]" & vbNewLine
        sDlg = sDlg & vbNewLine
        sDlg = sDlg & "Tear Gas[ID 17] , Molotov Cocktails[ID 18] , Satchel Charges[ID 39], Spraycan[ID 41]" & vbNewLine
        sDlg = sDlg & vbNewLine
        ' The last row has no trailing vbNewLine, so the text ends without an empty line.
        sDlg = sDlg & "Fire Extinguisher[ID 42] , Camera[ID 43] , Long Purple Dildo[ID 10], Short Tan Dildo[ID 11]"
        Call showidbox(sDlg, "IDBOX -[Weapon ID's]")
    End Sub

    ''' <summary>
    ''' Assembles a fixed multi-line text and shows it in a MsgBox with the Information icon.
    ''' Nothing on the form changes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim myinfomsg As String
        myinfomsg = "-=======ABOUT=============-" & vbNewLine
        myinfomsg = myinfomsg & "-= This Tool Made By SampleDev =-" & vbNewLine
        myinfomsg = myinfomsg & "-==========================-" & vbNewLine
        myinfomsg = myinfomsg & "-= Easy CMD Maker ==========-" & vbNewLine
        myinfomsg = myinfomsg & "-= author@mail.example=====-" & vbNewLine
        myinfomsg = myinfomsg & "-= ICQ 000 000 000===========-" & vbNewLine
        myinfomsg = myinfomsg & "-==========================-"
        MsgBox(myinfomsg, MsgBoxStyle.Information, "About")
    End Sub

    ''' <summary>
    ''' Opens the default Form3 instance modally. Its txtColorCode text is what Button1_Click reads
    ''' for the message colour. A form shown with ShowDialog is hidden, not disposed, when closed,
    ''' so that value remains readable after the dialog returns.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form3.ShowDialog()

    End Sub

End Class
End Namespace
