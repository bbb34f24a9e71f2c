Imports PWNCMDS

Public Class MainWindowTests
    <Fact>
    Sub DoJobWritesTheHandlerFromTheTickedOptions()
        Using main = Shown(Of Form1)()
            Find(Of TextBox)(main, "cCMD").Text = "lock"
            Find(Of CheckBox)(main, "aCheck").Checked = True
            Find(Of CheckBox)(main, "vCheck").Checked = True
            ' VTTRUE's text becomes the argument of SetPlayerVirtualWorld.
            Find(Of ComboBox)(main, "VTTRUE").Text = "1"
            Find(Of CheckBox)(main, "pCheck").Checked = True
            Find(Of TextBox)(main, "pLocation").Text = "1.5,2,3"
            Find(Of CheckBox)(main, "wCheck").Checked = True
            ' The weapon text is copied as typed, space included, after playerid.
            Find(Of TextBox)(main, "wID").Text = "37, 999"
            Find(Of CheckBox)(main, "incarCheck").Checked = True
            ' carDef names the vehicle variable that is passed to PutPlayerInVehicle.
            Find(Of TextBox)(main, "carDef").Text = "mycar"
            Find(Of CheckBox)(main, "intCheck").Checked = True
            Find(Of TextBox)(main, "iID").Text = "17"
            Click(main, "Button1")
            ' Clicking twice checks that TextBox1 is replaced rather than appended to, since
            ' Assert.Equal expects exactly one handler.
            Click(main, "Button1")
            ' The admin check wraps a placeholder message comment and an early return. A tab
            ' follows the strcmp line.
            Assert.Equal("if(strcmp(cmd, ""/lock"", true) == 0)" & vbTab & vbCrLf & "{" & vbCrLf &
                         "if(!IsPlayerAdmin(playerid))" & vbCrLf & "{" & vbCrLf & "// Message" & vbCrLf & "return 1;" & vbCrLf & "}" & vbCrLf &
                         "SetPlayerVirtualWorld(playerid,1);" & vbCrLf &
                         "SetPlayerPos(playerid,1.5,2,3);" & vbCrLf &
                         "GivePlayerWeapon(playerid,37, 999);" & vbCrLf &
                         "PutPlayerInVehicle(playerid,mycar,0);" & vbCrLf &
                         "SetPlayerInterior(playerid,17);" & vbCrLf &
                         "return 1;" & vbCrLf & "}", Find(Of TextBox)(main, "TextBox1").Text)
        End Using
    End Sub

    <Fact>
    Sub PositionAndPositionWithCarExcludeEachOtherAndTheFirstTickedStays()
        Using main = Shown(Of Form1)()
            ' pCheck and cCheck exclude each other. Ticking the second while the first is ticked
            ' leaves the second unticked, and this is checked in both orders.
            Dim pCheck = Find(Of CheckBox)(main, "pCheck"), cCheck = Find(Of CheckBox)(main, "cCheck")
            pCheck.Checked = True
            cCheck.Checked = True
            Assert.True(pCheck.Checked)
            Assert.False(cCheck.Checked)
            pCheck.Checked = False
            cCheck.Checked = True
            pCheck.Checked = True
            Assert.True(cCheck.Checked)
            Assert.False(pCheck.Checked)
        End Using
    End Sub

    <Fact>
    Sub PositionWithCarMovesTheVehicleOrElseThePlayer()
        Using main = Shown(Of Form1)()
            Find(Of TextBox)(main, "cCMD").Text = "go"
            ' With pCheck off, cCheck alone takes its coordinates from pLocation for both
            ' branches.
            Find(Of CheckBox)(main, "cCheck").Checked = True
            Find(Of TextBox)(main, "pLocation").Text = "1,2,3"
            Click(main, "Button1")
            ' The handler reads the player's vehicle into mycar. When the state check passes it
            ' moves the vehicle and reseats the player; otherwise it moves only the player.
            Assert.Equal("if(strcmp(cmd, ""/go"", true) == 0)" & vbTab & vbCrLf & "{" & vbCrLf &
                         "new mycar = GetPlayerVehicleID(playerid);" & vbCrLf &
                         "if (GetPlayerState(playerid) == 2)" & vbCrLf & "{" & vbCrLf &
                         "SetVehiclePos(mycar,1,2,3);" & vbCrLf & "PutPlayerInVehicle(playerid,mycar,0);" & vbCrLf & "}" & vbCrLf &
                         "else" & vbCrLf & "{" & vbCrLf & "SetPlayerPos(playerid,1,2,3);" & vbCrLf & "}" & vbCrLf &
                         "return 1;" & vbCrLf & "}", Find(Of TextBox)(main, "TextBox1").Text)
        End Using
    End Sub

    <Fact>
    Sub AnEmptyCommandIsRefusedAndLeavesTheCodeAsItWas()
        Using main = Shown(Of Form1)()
            Dim code = Find(Of TextBox)(main, "TextBox1")
            Find(Of TextBox)(main, "cCMD").Text = "lock"
            ' A first valid run gives TextBox1 known content to compare against after the refusal.
            Click(main, "Button1")
            Dim before = code.Text
            Find(Of TextBox)(main, "cCMD").Text = ""
            Find(Of CheckBox)(main, "aCheck").Checked = True
            ' The refusal appears as a message box, so WithBox closes it and MessageText reads its
            ' text.
            WithBox(Sub() Click(main, "Button1"),
                    Sub(box) Assert.Equal("Please Enter Command!", MessageText(box)))
            Assert.Equal(before, code.Text)
        End Using
    End Sub

    <Fact>
    Sub AboutShowsTheAboutBox()
        Using main = Shown(Of Form1)()
            WithBox(Sub() Click(main, "Button2"),
                    Sub(box)
                        Assert.Equal("About", box.Text)
                        Assert.StartsWith("-=======ABOUT=============-", MessageText(box))
                    End Sub)
        End Using
    End Sub

    <Fact>
    Sub InteriorButtonShowsTheInteriorListAndOpensAgain()
        Using main = Shown(Of Form1)()
            ' Opening the box twice checks that the ID box still appears after it has been closed
            ' once.
            For i = 1 To 2
                WithBox(Sub() Click(main, "iInfo"),
                        Sub(box)
                            Assert.Equal("IDBOX -[INTERIOR ID's]", box.Text)
                            Dim list = Find(Of TextBox)(box, "TextBox1").Text
                            ' Columns are separated by tabs and trailing spaces, and these
                            ' assertions match them exactly.
                            Assert.StartsWith(" 24/7's" & vbCrLf & "Interior " & vbTab & "Universe ID ", list)
                            Assert.Contains("Caligulas " & vbTab & "1 " & vbTab & "2233.8032 ", list)
                            Assert.EndsWith(vbCrLf & "Transfender ", list)
                        End Sub)
            Next
        End Using
    End Sub

    <Fact>
    Sub WeaponButtonShowsTheWeaponList()
        Using main = Shown(Of Form1)()
            WithBox(Sub() Click(main, "wInfo"),
                    Sub(box)
                        Assert.Equal("IDBOX -[Weapon ID's]", box.Text)
                        Dim list = Find(Of TextBox)(box, "TextBox1").Text
                        ' The weapon list separates its groups of names with blank lines.
                        Assert.StartsWith("Fists[ID 0] , Brass Knuckles[ID 1] , Golf Club[ID 2], Nightstick[ID 3]" & vbCrLf & vbCrLf & "Knife[ID 4]", list)
                        Assert.EndsWith("Long Purple Dildo[ID 10], Short Tan Dildo[ID 11]", list)
                    End Sub)
        End Using
    End Sub
End Class
