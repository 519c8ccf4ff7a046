''' <summary>
''' Start window of a Windows Forms biorhythms program. On load it counts the records in a text data
''' file, stores the machine name, runs a demonstration cutoff check and, once the licence flag is
''' set, labels the name prompt for the first or second person. Its buttons lead to the name-entry
''' windows, the public-figures list or the login window. Its Public Shared fields hold state that
''' other windows read and set, many of them as 0/1 flags tested in Select Case blocks.
''' DRADEREX_BiosBaseInit must run before DRADEREX_SaveBirthData, because only it sets the
''' 10000-record limit that the save step compares against.
''' </summary>
Public Class DRADEREX_BiosWIN
    Public Shared Bios2Type As Integer
    ''' <summary>
    ''' Being Shared, these values live once for the whole run, not per form instance, so a change
    ''' made by any window is seen by every other window that reads them.
    ''' </summary>
    Public Shared BiosData1, BiosData2, FrstBioYN, LIVEDAYS, LIVEDAYS2, Re_Entr, SetParts, SecndBioYN, DRADEREX_BiosFrwrd, BiosReadFile,
            DAY1, DAY2, MONTH1, MONTH2, YEAR1, YEAR2, BiosNamesListIndex, DAYA, DAYB, MONTHA, MONTHB, MNTHEnd,
            Yr1Yr2Diff, YEARA, YEARB, BiosID, GrphDayCount, InIDLength, LIVEMnths1, LIVEMnths2, NOWLPYR As Integer
    Public Shared LIVEMnthsAtBirthYr2, LIVEDaysAtBirth2 As Single
    Public Shared BiosComputerID, BiosLeglComptrID, CVolume As String
    Public Shared BioMonth, TmpBioMonth, ChrtDay, TmpChrtDay, ChrtMNTH, ChrtYear, TmpChrtYear As Integer
    Public Shared DRADEREX_BiosOwner, DRADEREX_BiosPassword, IntrpName1, IntrpName2 As String
    Public Shared WriteBiosData, BiosEntrNme1, BiosUserNme1, BiosNme2, DRADEREX_BiosSrchNme, MNTHNM, NewDateYN As String
    Public Shared DRADEREX_BiosBackStep, IntrpDate1, Intrpstrtdate, BiosDOB1, BiosDOB2, StartDate, EndTempUseDate, NowDate As Date
    Public Shared BiosFrwrdYN, EndProgUseNow, FrstZeroYN, ViewAllNames, BiosDataFull, BiosIntrpDateYN, DRADEREX_BiosLcnseAccpt As Integer
    Public Shared DRADEREX_BiosLoginYN, ReadBiosData, DRADEREXComputerBiosID As Integer

    Sub DRADEREX_BiosWIN_Main()
    End Sub

    Private Sub DRADEREX_NewNmeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles DRADEREX_NewNmeBtn.Click

        ' FrstBioYN 0 opens entry for the first person. FrstBioYN 1 with BiosData2 and SecndBioYN
        ' both 0 opens entry for the second person. Any other combination opens nothing, and this
        ' window stays shown.
        Select Case FrstBioYN
            Case 0 'Starts date entry for first name
                DRADEREX_BiosDataEntr.Show()
                ' The window is hidden rather than closed, so the instance stays loaded. Showing
                ' it again does not raise its Load event a second time.
                Me.Hide()
            Case 1
                Select Case BiosData2
                    Case 0
                        Select Case SecndBioYN
                            Case 0
                                DRADEREX_BiosNameEnter2.Show()
                                Me.Hide()
                        End Select
                End Select
        End Select

    End Sub

    Private Sub DRADEREX_FileNmesBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                    DRADEREX_FileNmesBtn.Click

        ' The list window is shown before this one closes, so a window stays visible during the
        ' switch.
        BiosPublicFiguresList.Show()
        Close()

    End Sub

    Sub DRADEREX_SaveBirthData()

        ReadAstroBiosFile()
        ' DRADEREX_BiosBaseInit must run first to set BiosDataFull. For example, with 10000 and
        ' 9990 records read, the message offers room for 10 names. A count above the limit matches
        ' neither case, so nothing is shown or saved.
        Select Case ReadBiosData
            Case Is < BiosDataFull
                MsgBox("You have room for " & (BiosDataFull - ReadBiosData) &
                       " names in your Biorhythms data file.")
                ' The pending record text itself is the body of the Yes/No box, so the user sees
                ' exactly what will be appended. Choosing No leaves every file untouched.
                If MessageBox.Show(WriteBiosData, "Save this birth data?", MessageBoxButtons.YesNo,
                                    MessageBoxIcon.Question) = DialogResult.Yes Then
                    ' The count checked above comes from DRADEREX_CelebBiosDataFile.txt, while
                    ' this call appends to AstroMSBiosDataFile.Txt. A save here therefore does not
                    ' change the next count.
                    WriteAstroBiosFile()
                End If
            Case Is = BiosDataFull
                MsgBox("Sorry, your Biorhythms data file is full!")
        End Select

    End Sub

    Private Sub DRADEREX_BiosStartAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles DRADEREX_BiosAbout.Click

        ' Shows a fixed informational text only; no shared field is read or changed.
        MessageBox.Show("    This DRADEREX_BiorhythmsProPC computer program is a patent and copyright protected computer program produced by Hollis and Starlight Cycle Studios(©, TM)!" & vbCr & vbCr &
        "     Hollis, as owner and operator of Starlight Cycle Studios, has studied Biorhythms and their effects on various individuals and other entities since the late 1980s." & vbCr &
        "     Through Hollis 's extensive study of biorhythms, Hollis has innovated biorhythms with new ideas and understanding." & vbCr &
        "     Since there has been no other individual, or other entity that has studied Biorhythms and the effects of Biorhythms as Hollis has studied such, Dana J. Hollis is therefore, by default THE ONLY TRUE BIORHYTHMS EXPERT IN THE WORLD AT THIS TIME." & vbCr &
        "     Hollis() 's innovations to biorhythms graphing are;" & vbCr &
        "          1)  A more distinctive, and therefore, more easily understood depiction of the dates of any individual entity's cycle interactions that would work to define the manner of said entity's actions, emotions and intellectual patterns." & vbCr &
        "          2)  Hollis has innovated and studied the graphing of any two entities on the same biorhythms graphic to indicate more quickly and specifically the dates of interactions, and more specifically the types of interactions, the two graphed entities are likely to experience w=with/through each other." & vbCr &
        "          3)  Hollis has also innovated biorhythms graphing with the idea of a 'yearly biorhythms cycles graph'. Through Hollis's studies, Hollis has found that the yearly biorhythms cycles actually override the daily biorhythms cycles to a major extent." & vbCr &
        "          4)  The next innovation Hollis has developed for understanding Biorhythms cycles is the graphing of the yearly cycles of any two entities on the same graphic representation." & vbCr &
        "     Such of Hollis's graphic representations/innovations has proven to be very accurate in portraying any entity's action/s while describing the physical, emotional and intellectual motivation/s and result/s of such motivations!" & vbCr & vbCr &
        "     Hollis is also in the process of writing a more definitive book on Biorhythms that will bing a better understanding of the effects of Biorhythms on any individual, entity and/or situation!" & vbCr &
        "     This new Biorhythms book will give a descriptive explaination of each of several Biorhythms connections!")

    End Sub

    Private Sub DRADEREX_BiosStartCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                    Handles DRADEREX_BiosStartCancel.Click

        ' The login window is shown before this form closes, so control returns to it.
        DRADEREX_BiosLogin.Show()
        Close()

    End Sub


    Sub ReadDRADEREXBiosFile()

    End Sub

    Sub ReadAstroBiosFile() ' This code segment reads the BiosData.data file
        ' The count is reset so that repeated calls count afresh rather than adding to the last
        ' total.
        ReadBiosData = 0 ' REALLY litterly the BASIC CORE of the biosproPC! If CORRUPTED then the program is unuasable!
        Dim BiosReader As System.IO.StreamReader =
            New System.IO.StreamReader("DRADEREX_CelebBiosDataFile.txt")
        ' The first line is read and discarded, so it is never counted. A 26-line file gives
        ' ReadBiosData = 25, and a file with one line or none gives 0.
        BiosReader.ReadLine()
        While BiosReader.ReadLine IsNot Nothing
            ReadBiosData += 1
        End While
        BiosReader.Close()

    End Sub

    Sub WriteDRADEREXBiosFile()

    End Sub

    Sub WriteAstroBiosFile() ' This code segment writes the biosproPC file 
        Dim writer As System.IO.StreamWriter =
             New System.IO.StreamWriter("C:\Health\DRADEREX_Biorhythms\DRADEREX_BiosForPC\AstroMSBiosDataFile.Txt", True)
        With writer
            .WriteLine(WriteBiosData)

            .Close()
        End With
    End Sub

    Sub WriteCmputrIDFile()
        Dim CMPTRwriter As System.IO.StreamWriter =
            New System.IO.StreamWriter("C:\Health\DRADEREX_Biorhythms\DRADEREX_BiosForPC\ComputerID.txt", False)
        With CMPTRwriter
            .WriteLine(BiosComputerID) ' BiosProPC ComputerID is the program owner's computername to verify identity of the 
            '                      same computer and ONLY that one computer that has been registered. This is only one part
            '                      of several possible methods of verifying such authenticity
            DRADEREXComputerBiosID = 1
            .Close()
        End With
    End Sub

    Sub DRADEREX_BiosBaseInit()
        ' The limit of 10000 names is compared against the record count in DRADEREX_SaveBirthData.
        BiosDataFull = 10000
        ' If the file is missing, ReadBiosData stays 0 and BiosData1 keeps whatever value it had
        ' before.
        ReadBiosData = 0
        If System.IO.File.Exists(
            "DRADEREX_CelebBiosDataFile.txt") Then
            ReadAstroBiosFile()

            ' BiosData1 is only ever raised to 1 here, never cleared. A later call on an empty
            ' file leaves an earlier 1 in place.
            Select Case ReadBiosData
                Case Is > 0 'Starts JalraVik program if at least one AstroBiosData file exist and read!
                    BiosData1 = 1
            End Select
        Else
        End If
    End Sub

    Sub StopProgUse()

        NowDate = Today.ToString
        EndTempUseDate = "03/26/2025"
        ' DateDiff counts whole days from today to the cutoff, so the result is positive while the
        ' cutoff lies ahead. For example, ten days before it the result is 10, and the day after
        ' it the result is -1.
        EndProgUseNow = DateDiff(DateInterval.Day, Today, EndTempUseDate)
        ' A result of 0, on the cutoff day itself, matches neither case, so no message appears and
        ' no window closes.
        Select Case EndProgUseNow
            Case Is > 0
                MessageBox.Show(" You have " & EndProgUseNow.ToString & " days left for demonstration" &
                                " use of this DRADEREX Biorhythms program! You can go to --- > starlightcyclestudios.example" &
                                " for more information.", "The last day for Demo Use date is " & EndTempUseDate.ToShortDateString)
            Case Is <= -1
                MessageBox.Show(" The demonstartion use of the DRADEREX_Diet12 program has ended on " & EndTempUseDate.ToString &
                                ". Thank you for trying this program. Please got to --- > starlightcyclestudios.example" &
                                " for more information.")
                ' The login window and this form are both closed, which ends the demonstration use
                ' from inside the Load handler.
                DRADEREX_BiosLogin.Close()
                Close()
        End Select

    End Sub

    Sub BiosFrwrdYNMssge()

        ' Only a message is shown; no navigation or state change happens here.
        MessageBox.Show("    In this demonstration Biorhythms program the actions of this button are only " &
                        "available for names from the celebrity data file. However, you can use the back button to " &
                        "view the biorhythms from the previous period.")

    End Sub

    Sub PEIInterpMssge()

        ' The text gives the characters used to draw each of the three cycles on the graph.
        MessageBox.Show("   P = _____ is the Physical cycle, E = _0_0_0 is the Emotional cycle, I = +++++ is the" &
                        " Intellectual cycle! ")

    End Sub

    Private Sub DRADEREX_BiosWIN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Runs first, so the record limit, the record count and BiosData1 are set before anything
        ' below reads them.
        DRADEREX_BiosBaseInit()
        BiosComputerID = My.Computer.Name
        Select Case BiosLeglComptrID
            ' An empty or single-space registered ID marks the machine as unregistered, with
            ' BiosID = 1.
            Case "", " "
                BiosID = 1
            Case Else
                ' Strings.Left keeps at most InIDLength characters. A length of 0 yields an empty
                ' string, and a negative length throws.
                BiosLeglComptrID = Strings.Left(BiosLeglComptrID, InIDLength)
                BiosID = 0
        End Select
        Select Case BiosComputerID.ToString 'Checks for the legal DRADEREX_BiosPPC owner logging-in
            Case BiosLeglComptrID 'This is the only registered COMPUTER authorized
                '       To use the BiosProPC program!
            Case Else
                Select Case BiosID
                    Case 1
                End Select
        End Select

        ' The cutoff check runs before the licence test, so once the cutoff has passed the windows
        ' close whatever the licence flag says.
        StopProgUse()
        DRADEREX_BiosOwner = "STARLIGHT CYCLE STUDIOS(©,TM)"
        ' Only the value 1 counts as accepted. Any other value, including the default 0, takes the
        ' Else branch.
        If DRADEREX_BiosLcnseAccpt = 1 Then
            ' FrstZeroYN stays at 1 once set, so DRADEREX_BiosFrwrd is reset only on the first
            ' accepted load of the run.
            Select Case FrstZeroYN
                Case 0
                    FrstZeroYN = 1
                    DRADEREX_BiosFrwrd = 0
                Case 1
            End Select
            Select Case DRADEREX_BiosLoginYN
                Case 0
                    ' A login flag of 0 closes the login window and leaves the name label as it
                    ' was. Only a value of 1 goes on to set the prompt.
                    DRADEREX_BiosLogin.Close()
                Case 1
                    ' These branches mirror DRADEREX_NewNmeBtn_Click, so the label matches the
                    ' entry window the button will open.
                    Select Case FrstBioYN
                        Case 0
                            BiosNameFrom.Text = "Enter name one:"
                        Case 1
                            Select Case BiosData2
                                Case 0
                                    Select Case SecndBioYN
                                        Case 0
                                            BiosNameFrom.Text = "Enter name two:"
                                    End Select
                            End Select
                    End Select
            End Select
        Else
            MsgBox("You must accept this licensing agreement before you will be allowed to use this program!")
            ' Both windows are hidden, not closed, so the run continues with no visible window
            ' until other code shows one.
            DRADEREX_BiosLogin.Hide()
            Me.Hide()
        End If
    End Sub

    Private Sub BiosNameFrom_TextChanged(sender As Object, e As EventArgs) Handles BiosNameFrom.TextChanged

    End Sub
End Class
