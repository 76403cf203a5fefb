''' <summary>
''' Builds a six-character failure code from four choices: one letter each for operating system,
''' failure mode and service action, plus a three-character device code from a failure list whose
''' contents depend on the checked category radio button. Each selection handler records that its
''' part is chosen and calls updateErrCode. updateErrCode rebuilds the code from the selected rows
''' of the lookup tables and turns the copy commands on only when no "*" placeholder remains.
''' Choosing a category refills the failure list from its table and resets the device part through
''' resetDev. doReset puts parts, flags, lists and buttons back to their start state; it runs on
''' load, from both New commands, and from the returned-unused option, which then shows a fixed code
''' instead of the built one.
''' </summary>
Public Class frmErrorCodeWizard
    ''' <summary>
    ''' strOS, strFM and strSA each hold a one-letter part of the code, and "*" marks a part not yet
    ''' chosen.
    ''' </summary>
    Dim strOS As String = "*"
    Dim strFM As String = "*"
    Dim strSA As String = "*"
    ''' <summary>
    ''' Three placeholders match the three-character device codes, so the unfinished code "******"
    ''' is as long as a finished one such as "CRKE14".
    ''' </summary>
    Dim strDev As String = "***"
    ''' <summary>
    ''' Each flag becomes True only when its list reports a real selection, and it lets
    ''' updateErrCode read that list. doReset turns all of them off, and resetDev turns off
    ''' DEVisSet.
    ''' </summary>
    Dim OSisSet, FMisSet, SAisSet, DEVisSet As Boolean

    ' General array and Code References
    Dim arrOS(,) As String = { _
        {"Apple OS Classic", "A"}, _
        {"Apple OSX", "B"}, _
        {"Linux", "C"}, _
        {"MS Vista", "D"}, _
        {"MSWindows 2000", "E"}, _
        {"MSWindows 2003", "F"}, _
        {"MSWindows NT", "G"}, _
        {"MSWindows Other", "H"}, _
        {"MSWindows XP", "I"}, _
        {"Not Applicable", "J"}, _
        {"Novell", "K"}, _
        {"OS/2", "L"}, _
        {"Other", "M"}, _
        {"UNIX-HP-UX", "N"}, _
        {"UNIX-TRU64", "O"}, _
        {"VMS", "P"}}
    ''' <summary>
    ''' Like arrOS, each row pairs the text shown in the list (column 0) with its code (column 1).
    ''' Letters A to R give 18 rows, list indices 0 to 17.
    ''' </summary>
    Dim arrFailMode(,) As String = { _
        {"Beep Code", "A"}, _
        {"Causes System Failures", "B"}, _
        {"Chassis Intrusion Detected", "C"}, _
        {"Configuration", "D"}, _
        {"Continuous", "E"}, _
        {"Customer Induced", "F"}, _
        {"Environmental", "G"}, _
        {"Fails AfterWarm-up", "H"}, _
        {"Fails Diagnostics/Error Message", "I"}, _
        {"Fails Self Test/Error Message", "J"}, _
        {"Installation Not Possible", "K"}, _
        {"Intermittent/Note Frequency", "L"}, _
        {"LED Fault Indicated", "M"}, _
        {"Not Applicable", "N"}, _
        {"Pre-failure Diagnostic", "O"}, _
        {"Product Recall", "P"}, _
        {"Received DOA", "Q"}, _
        {"Repeatable", "R"}}
    ''' <summary>
    ''' Index in the list equals row here. For example, index 10, "Reseat", gives "K".
    ''' </summary>
    Dim arrServiceAction(,) As String = { _
        {"Adjust", "A"}, _
        {"Apply Field Svc. Bulletin (FSB)", "B"}, _
        {"BIOS/Firmware Update", "C"}, _
        {"Can Not Duplicate", "D"}, _
        {"Configure", "E"}, _
        {"Customer Replaced", "F"}, _
        {"No Fault Found", "G"}, _
        {"Received From Logistics", "H"}, _
        {"Reload", "I"}, _
        {"Replaced For Upgrade", "J"}, _
        {"Reseat", "K"}, _
        {"Return/Defective", "L"}, _
        {"Return/No Action", "M"}, _
        {"Returned/Advisory", "N"}, _
        {"Returned/Cust Sat", "O"}}
    ''' <summary>
    ''' The device tables from here on carry a category letter plus a two-digit number, so strDev
    ''' stays three characters. For example, "Good Unused Part" is row 7 and gives "G08".
    ''' </summary>
    Dim arrGeneral(,) As String = { _
        {"Additional Accessories Needed", "G01"}, _
        {"Bad Smell", "G02"}, _
        {"Blue Screen (during processing)", "G03"}, _
        {"Contamination/Corrosion", "G04"}, _
        {"Customer Satisfaction/Part May Be Good", "G05"}, _
        {"Customer Software Application", "G06"}, _
        {"Delivery Issues (incomplete, missing, wrong part)", "G07"}, _
        {"Good Unused Part", "G08"}, _
        {"Incorrectly Labeled Part", "G09"}, _
        {"Item Missing from Part/Accessory", "G10"}, _
        {"License Issue", "G11"}, _
        {"Over-Temp Environment", "G12"}, _
        {"Password / PIN Forgotten", "G13"}, _
        {"Performance/Speed Issue", "G14"}, _
        {"Physical/Cosmetic (scratched, dirty, etc.)", "G15"}, _
        {"Preinstalled Software Issue", "G16"}, _
        {"Remote Management Software Issue", "G17"}, _
        {"Replaced Multiple Parts (see comments/case number)", "G18"}}
    ''' <summary>
    ''' The same text can sit in several tables with different codes: "Cable or Cord Bad" is C04
    ''' here, D05 under Display and E07 under Power. The device part therefore depends on which
    ''' category radio is checked, not on the text alone.
    ''' </summary>
    Dim arrCommunications(,) As String = { _
        {"BIOS/FirmWare Revision Level Incorrect", "C01"}, _
        {"BIOS/Firmware Error", "C02"}, _
        {"Bluetooth/WIFI Issue", "C03"}, _
        {"Cable or Cord Bad", "C04"}, _
        {"Cloud/ATM Issue", "C05"}, _
        {"Communication Failure/Issue", "C06"}, _
        {"Connection - Dial Tone Issue", "C07"}, _
        {"Connection - Interruption", "C08"}, _
        {"Connection - Slow/Noise on Line", "C09"}, _
        {"Connection -Will Not Answer/Response", "C10"}, _
        {"Connection -Will Not Dial", "C11"}, _
        {"Convergence Issue", "C12"}, _
        {"Copper Issue", "C13"}, _
        {"Device Driver Issue", "C14"}, _
        {"Device Hangs During Boot/POST", "C15"}, _
        {"Device Hangs/Locks Up (During Processing)", "C16"}, _
        {"Device Not Able to Shut Down", "C17"}, _
        {"Device Shuts Down/Crashes", "C18"}, _
        {"Diagnostics Failed/Error Code in Comments", "C19"}, _
        {"External Loopback Error", "C20"}, _
        {"Fiber Issue", "C21"}, _
        {"Firewire Issue", "C22"}, _
        {"Hibernation/Sleep/Resume Problem", "C23"}, _
        {"Infared Issue", "C24"}, _
        {"Internal Loopback Error", "C25"}, _
        {"IP Address Issue", "C26"}, _
        {"ISDN Issue", "C27"}, _
        {"Network Card Issue", "C28"}, _
        {"Ping Server Issue", "C29"}, _
        {"Pins/Connectors - Bent/Broken", "C30"}, _
        {"Power/Power Light Issue", "C31"}, _
        {"Prefailure Notice (threshold in comments)", "C32"}, _
        {"T1 Issue", "C33"}, _
        {"T3 Issue", "C34"}, _
        {"USB Issue", "C35"}, _
        {"Wireless Cellular Issue", "C36"}, _
        {"Wireless Hub/Repeater Failure/Issue", "C37"}}
    ''' <summary>
    ''' Display codes run D01 to D27, one per row in order, so row index plus one is the number
    ''' part.
    ''' </summary>
    Dim arrDisplay(,) As String = { _
        {"2nd MonitorWon’t Show", "D01"}, _
        {"Back Light Issues/No Back Light", "D02"}, _
        {"Blank/No Video", "D03"}, _
        {"Burnt Component", "D04"}, _
        {"Cable or Cord Bad", "D05"}, _
        {"Camera Error/Distortion Error", "D06"}, _
        {"Camera Error/No Image", "D07"}, _
        {"Color - Incorrect/Missing", "D08"}, _
        {"Color - Sharpness/Cleanliness", "D09"}, _
        {"Composite Video Issue", "D10"}, _
        {"Configuration Error/Issue", "D11"}, _
        {"Contrast Issue", "D12"}, _
        {"Cracked", "D13"}, _
        {"Device Driver Issue", "D14"}, _
        {"Diagnostics Failed/Error Code in Comments", "D15"}, _
        {"Diagonal/Horzontal/Vertical Issue", "D16"}, _
        {"Focus/Distorted/Blurred/Unsharp", "D17"}, _
        {"Input/Output Issue", "D18"}, _
        {"Intensity - Low or Dim", "D19"}, _
        {"Noise - High Frequency", "D20"}, _
        {"Physical/Cosmetic Damage", "D21"}, _
        {"Pins/Connectors - Bent/Broken", "D22"}, _
        {"Pixels - Bad or Excessive Pixel Count", "D23"}, _
        {"Power/Power Light Issue", "D24"}, _
        {"Random Characters", "D25"}, _
        {"Size/Alignment/Geometry Issue", "D26"}, _
        {"Unstable (jitter/flicker/tremble)", "D27"}}
    ''' <summary>
    ''' This table's "M" prefix belongs to the device part, so it never collides with the one-letter
    ''' service action "M", which sits in a different position of the code.
    ''' </summary>
    Dim arrDrivesMassStorage(,) As String = { _
        {"BIOS - Firmware Revision Level Incorrect", "M01"}, _
        {"BIOS - Firmware Error", "M02"}, _
        {"Cable or Cord Bad", "M03"}, _
        {"CACHE Battery Issue", "M04"}, _
        {"CACHE Module Error", "M05"}, _
        {"Configuration Error/Issue", "M06"}, _
        {"Controller - Array Controller Error", "M07"}, _
        {"Controller - Other Error", "M08"}, _
        {"Controller - PCI Error", "M09"}, _
        {"Controller - RAID Error", "M10"}, _
        {"Controller - SCSI Error", "M11"}, _
        {"Controller Interrupt Issue", "M12"}, _
        {"Data Corrupt", "M13"}, _
        {"Device Driver Issue", "M14"}, _
        {"Device Hangs During Boot/POST", "M15"}, _
        {"Device Hangs/Locks Up (During Processing)", "M16"}, _
        {"Device Not Able to Shut Down", "M17"}, _
        {"Device Shuts Down/Drops/Crashes", "M18"}, _
        {"Diagnostics Failed/Error Code in Comments", "M19"}, _
        {"Failed FromArray", "M20"}, _
        {"Fomatting Issue", "M21"}, _
        {"ID Error", "M22"}, _
        {"LED - Amber Light On", "M23"}, _
        {"LED - Fault Light On", "M24"}, _
        {"LED - Red Light On", "M25"}, _
        {"Loop Errors", "M26"}, _
        {"Mechanical Problem", "M27"}, _
        {"Multiple Disk Failure", "M28"}, _
        {"Noisy", "M29"}, _
        {"Pins/Connectors - Bent/Broken", "M30"}, _
        {"Power/Power Light Issue", "M31"}, _
        {"Prefailure Notice (threshold in comments)", "M32"}, _
        {"Read/Write Errors", "M33"}, _
        {"Sectors Bad/Defective", "M34"}, _
        {"Will Not Boot - Boot Sector Bad", "M35"}, _
        {"Will Not Mount/Not Recognized/Initialization Fails", "M36"}, _
        {"Will Not Spin", "M37"}}
    ''' <summary>
    ''' populateListBox counts rows with GetLength(0), so a row can be added here without touching
    ''' other code, as long as its code keeps three characters and its position matches the list.
    ''' </summary>
    Dim arrDrivesRemovable(,) As String = { _
        {"Audio - Input Not Functioning", "R01"}, _
        {"Audio - Output Not Functioning", "R02"}, _
        {"Backup Fails", "R03"}, _
        {"Bar Code - Can’t Read", "R04"}, _
        {"BIOS - Firmware Revision Level Incorrect", "R05"}, _
        {"BIOS - Firmware Error", "R06"}, _
        {"BOT/EOT Sensing Problem", "R07"}, _
        {"Cable or Cord Bad", "R08"}, _
        {"Communication Failure/Issue", "R09"}, _
        {"Configuration Error/Issue", "R10"}, _
        {"Consumable/Hardware/Media - Unqualified 3rd Party", "R11"}, _
        {"Corrupting Data", "R12"}, _
        {"Device Driver Issue", "R13"}, _
        {"Device Hangs During Boot/POST", "R14"}, _
        {"Device Hangs/Locks Up (During Processing)", "R15"}, _
        {"Device Not Able to Shut Down", "R16"}, _
        {"Device Shuts Down/Crashes", "R17"}, _
        {"Diagnostics Failed/Error Code in Comments", "R18"}, _
        {"Disk Change Error", "R19"}, _
        {"Flash Memory/Memory Stick Issue", "R20"}, _
        {"Floppy Disk Drive Issue", "R21"}, _
        {"Formatting Issue", "R22"}, _
        {"Head - Gain/Amplitude Issue", "R23"}, _
        {"Head - Tracking/Alignment Issue", "R24"}, _
        {"Mechanical Problem", "R25"}, _
        {"Media - Device Damages", "R26"}, _
        {"Media - Not Recognized/Works In Another Drive", "R27"}, _
        {"Pick/Select Issue", "R28"}, _
        {"Pins/Connectors - Bent/Broken", "R29"}, _
        {"Power/Power Light Issue", "R30"}, _
        {"Prefailure Notice (threshold in comments)", "R31"}, _
        {"Read/Write Data Error", "R32"}, _
        {"Tape Cartridge Dropped", "R33"}, _
        {"Tape Thread Problem", "R34"}, _
        {"Will Not Accept/Eject Media", "R35"}, _
        {"Will Not Mount/Not Recognized", "R36"}, _
        {"Will Not Spin", "R37"}, _
        {"Won’t Move Tape", "R38"}}
    ''' <summary>
    ''' Input-device codes use the K prefix, K01 to K18.
    ''' </summary>
    Dim arrInputDevices(,) As String = { _
        {"Cable or Cord Bad", "K01"}, _
        {"Card Reader Issue", "K02"}, _
        {"Communication Failure/Issue", "K03"}, _
        {"Cursor Not Tracking Properly (drifts/wanders/jumps)", "K04"}, _
        {"Device Driver Issue", "K05"}, _
        {"Device Hangs During Boot/POST", "K06"}, _
        {"Device Hangs/Locks Up (During Processing)", "K07"}, _
        {"Diagnostics Failed/Error Code in Comments", "K08"}, _
        {"Hibernation/Sleep/Resume Problem", "K09"}, _
        {"Incorrect Key Code", "K10"}, _
        {"Inoperative Key/Not Responding", "K11"}, _
        {"Key Inscriptions Rubbed Off", "K12"}, _
        {"Key Stuck/Sticky Key", "K13"}, _
        {"Mechanical Problem", "K14"}, _
        {"No Response", "K15"}, _
        {"Pins/Connectors - Bent/Broken", "K16"}, _
        {"Stylus/Touch Screen Issue", "K17"}, _
        {"Substance Spilled", "K18"}}
    Dim arrOtherDevices(,) As String = { _
        {"Audio - Distorted", "X01"}, _
        {"Audio - Front Channel Bad", "X02"}, _
        {"Audio - Input Not Functioning", "X03"}, _
        {"Audio - Left Channel Bad", "X04"}, _
        {"Audio - No Sound from Headphones", "X05"}, _
        {"Audio - No Sound from System Speakers", "X06"}, _
        {"Audio - Output Not Functioning", "X07"}, _
        {"Audio - Rear Channel Bad", "X08"}, _
        {"Audio - Right Channel Bad", "X09"}, _
        {"Audio - Sound /Picture Not Synchronized", "X10"}, _
        {"BIOS - Firmware Error", "X11"}, _
        {"BIOS - Firmware Revision Level Incorrect", "X12"}, _
        {"Camera - Error/Distortion Error", "X13"}, _
        {"Camera - Error/No Image", "X14"}, _
        {"Configuration Error/Issue", "X15"}, _
        {"Device Driver Issue", "X16"}, _
        {"Device Not Recognized", "X17"}, _
        {"Device Shuts Down/Crashes", "X18"}, _
        {"Diagnostics Failed/Error Code in Comments", "X19"}, _
        {"Docking Station/Port Replicator Issue", "X20"}, _
        {"External Device Error", "X21"}, _
        {"Fan/Heatsink/Overheat Issue/Failure", "X22"}, _
        {"Mechanical Problem", "X23"}, _
        {"Microphone Issue", "X24"}, _
        {"Pins/Connectors - Bent/Broken", "X25"}, _
        {"Power/Power Light Issue", "X26"}, _
        {"Unable to Insert/Extract Device", "X27"}, _
        {"Video File Format Unrecognized", "X28"}}
    ''' <summary>
    ''' Power codes use the E prefix. Row 13, "Fuse Issue/Blows Fuses", gives "E14".
    ''' </summary>
    Dim arrPower(,) As String = { _
        {"110/220 V Switch Not Set Properly", "E01"}, _
        {"3rd Party Hardware/Consumable - Not to Specs", "E02"}, _
        {"Audible Alarm Issue", "E03"}, _
        {"Battery - Not Charging", "E04"}, _
        {"Battery - Not Holding Charge/Charge Related Issue", "E05"}, _
        {"Battery - UPS Battery Replacement Indicated", "E06"}, _
        {"Cable or Cord Bad", "E07"}, _
        {"Configuration Error/Issue", "E08"}, _
        {"Device Driver Issue", "E09"}, _
        {"Device Not Able to Shut Down", "E10"}, _
        {"Device Shuts Down/Crashes", "E11"}, _
        {"Diagnostics Failed/Error Code in Comments", "E12"}, _
        {"Fan/Heatsink/Overheat Issue/Failure", "E13"}, _
        {"Fuse Issue/Blows Fuses", "E14"}, _
        {"LED Indicated Error/No LED", "E15"}, _
        {"Noise/Vibration/Hum", "E16"}, _
        {"Power - No Power on AC", "E17"}, _
        {"Power - No Power on Battery", "E18"}, _
        {"Prefailure Notice (threshold in comments)", "E19"}, _
        {"Reset Problem/Random Reset", "E20"}, _
        {"Voltage Over/Under Tolerance", "E21"}}
    Dim arrPrinterFax(,) As String = { _
        {"BIOS - Firmware Error", "P01"}, _
        {"BIOS - Firmware Revision Level Incorrect", "P02"}, _
        {"Cable or Cord Bad", "P03"}, _
        {"Calibration Issue", "P04"}, _
        {"Collation Issue", "P05"}, _
        {"Communication Failure/Issue", "P06"}, _
        {"Configuration Error/Issue", "P07"}, _
        {"Consumable - Ink Cartridge/Toner Issue", "P08"}, _
        {"Consumable/Hardware/Media - Unqualified 3rd Party", "P09"}, _
        {"Control Panel Inoperative", "P10"}, _
        {"Customer Damage", "P11"}, _
        {"Device Causes System Hangs", "P12"}, _
        {"Device Driver/Software Issue", "P13"}, _
        {"Device Not Able to Shut Down", "P14"}, _
        {"Diagnostics Failed/Error Code in Comments", "P15"}, _
        {"Engine Error/Fault", "P16"}, _
        {"External Device Docking Problem (camera etc.)", "P17"}, _
        {"Facsimile/FAX Issue", "P18"}, _
        {"Fan/Heatsink/Overheat Issue/Failure", "P19"}, _
        {"Fuser Issue", "P20"}, _
        {"Hard Drive Failure/Issue", "P21"}, _
        {"Hibernation/Sleep/Resume Problem", "P22"}, _
        {"Image Copy Error", "P23"}, _
        {"Ink/Toner Spillage", "P24"}, _
        {"Internal Memory Error", "P25"}, _
        {"Logic Board or System Board Error", "P26"}, _
        {"MechanicalWear", "P27"}, _
        {"Memory Card Error/Issue", "P28"}, _
        {"Paper Handling/Transport Issue", "P29"}, _
        {"Paper Stuck/Jammed", "P30"}, _
        {"Pins/Connectors - Bent/Broken", "P31"}, _
        {"Power/Power Light Issue", "P32"}, _
        {"Prefailure Notice (threshold in comments)", "P33"}, _
        {"Print Head Tracking/Alignment Issue", "P34"}, _
        {"Print/Color Quality Issue (sample attached)", "P35"}, _
        {"Prints Blank/Black Pages", "P36"}, _
        {"Reset Issue/Random Reset", "P37"}, _
        {"Scan Error/Quality Issue (sample attached)", "P38"}, _
        {"Self (Initialization) Test Failure", "P39"}}
    ''' <summary>
    ''' The last category table; its codes run S01 to S38.
    ''' </summary>
    Dim arrSystemboardCPU(,) As String = { _
        {"Audio - Front Channel Bad", "S01"}, _
        {"Audio - Input Not Functioning", "S02"}, _
        {"Audio - Left Channel Bad", "S03"}, _
        {"Audio - Output Not Functioning", "S04"}, _
        {"Audio - Rear Channel Bad", "S05"}, _
        {"Audio - Right Channel Bad", "S06"}, _
        {"BIOS - Firmware Error", "S07"}, _
        {"BIOS - Firmware Revision Level Incorrect", "S08"}, _
        {"Check Sum Error", "S09"}, _
        {"Clock/Timer Issue", "S10"}, _
        {"Configuration Error/Issue", "S11"}, _
        {"CPU Error", "S12"}, _
        {"Device Hangs During Boot/POST", "S13"}, _
        {"Device Hangs/Locks Up (During Processing)", "S14"}, _
        {"Device Not Able to Shut Down", "S15"}, _
        {"Device Shuts Down/Crashes", "S16"}, _
        {"Diagnostics Failed/Error Code in Comments", "S17"}, _
        {"Docking Station/Port Replicator Issue", "S18"}, _
        {"Emulation/Communication Error", "S19"}, _
        {"eSata Issue", "S20"}, _
        {"Expansion I/O Slots Bad", "S21"}, _
        {"External Loopback Error", "S22"}, _
        {"Fan/Heatsink/Overheat Issue/Failure", "S23"}, _
        {"Firewire Issue", "S24"}, _
        {"Hibernation/Sleep/Resume Problem", "S25"}, _
        {"Internal Battery (e.g. CMOS) Issue", "S26"}, _
        {"Internal Loopback Error", "S27"}, _
        {"Mechanical Problem", "S28"}, _
        {"Memory Failure/Error", "S29"}, _
        {"Parallel Port Issue", "S30"}, _
        {"PCMCIA Issue", "S31"}, _
        {"Pins/Connectors - Bent/Broken", "S32"}, _
        {"Reset Problem/Random Reset", "S33"}, _
        {"SAS Issue", "S34"}, _
        {"SCSI Issue", "S35"}, _
        {"Serial Port Issue", "S36"}, _
        {"USB Port Issue", "S37"}, _
        {"Video - Input/Output Issue", "S38"}}

    Private Sub frmErrorCodeWizard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Since we want the application to be capable of reseting at any time,
        ' we'll put the reset code here.

        Call doReset()
        ' doReset leaves rReturnedUnused alone, so it is cleared here. Its handler acts only when
        ' it becomes checked, so this raises no second reset.
        rReturnedUnused.Checked = False

    End Sub
    Private Sub listOS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listOS.SelectedIndexChanged

        ' Clearing a list with a selection raises this with no selection; that picks nothing.
        If listOS.SelectedIndex = -1 Then Exit Sub
        ' The flag is set only after the -1 check, so updateErrCode never indexes arrOS with an
        ' empty selection.
        OSisSet = True
        ' Picking an operating system drops the returned-unused option, so the built code shows
        ' again instead of the fixed one.
        rReturnedUnused.Checked = False
        Call updateErrCode()

    End Sub

    Private Sub listFailMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listFailMode.SelectedIndexChanged

        If listFailMode.SelectedIndex = -1 Then Exit Sub
        ' Same steps as the OS list, for the failure-mode part.
        FMisSet = True
        rReturnedUnused.Checked = False
        Call updateErrCode()

    End Sub

    Private Sub listServiceAction_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listServiceAction.SelectedIndexChanged

        If listServiceAction.SelectedIndex = -1 Then Exit Sub
        ' Same steps again, for the service-action part.
        SAisSet = True
        rReturnedUnused.Checked = False
        Call updateErrCode()

    End Sub
    ''' <summary>
    ''' Rebuilds TxtErrCode from scratch on every call, so it is safe to run after any change. It is
    ''' called by each list handler, by resetDev and by the returned-unused handler. For example,
    ''' Linux (index 2, "C"), Repeatable (index 17, "R"), Reseat ("K") and Power's "Fuse Issue/Blows
    ''' Fuses" ("E14") give "CRKE14".
    ''' </summary>
    Public Sub updateErrCode()

        ' Each part is read only after its list has raised SelectedIndexChanged since the last
        ' reset; until then the part keeps its "*" placeholder. The table row is found by the
        ' list's SelectedIndex, so list order must match table row order. An index of -1 would
        ' raise IndexOutOfRangeException, so the handlers set no flag while their list has no
        ' selection.
        If OSisSet Then strOS = arrOS(listOS.SelectedIndex, 1)
        If FMisSet Then strFM = arrFailMode(listFailMode.SelectedIndex, 1)
        If SAisSet Then strSA = arrServiceAction(listServiceAction.SelectedIndex, 1)
        ' Only the checked category's table is read. listFailure was filled from that same table
        ' by the radio's handler, so its SelectedIndex lines up with those rows. If no category is
        ' checked, strDev keeps its previous value.
        If DEVisSet Then

            If rGeneral.Checked Then
                strDev = getCodeFromList(arrGeneral, listFailure)
            ElseIf rCommunications.Checked Then
                strDev = getCodeFromList(arrCommunications, listFailure)
            ElseIf rDisplay.Checked Then
                strDev = getCodeFromList(arrDisplay, listFailure)
            ElseIf rDrivesMassStorage.Checked Then
                strDev = getCodeFromList(arrDrivesMassStorage, listFailure)
            ElseIf rDrivesRemovable.Checked Then
                strDev = getCodeFromList(arrDrivesRemovable, listFailure)
            ElseIf rInputDevices.Checked Then
                strDev = getCodeFromList(arrInputDevices, listFailure)
            ElseIf rOtherDevices.Checked Then
                strDev = getCodeFromList(arrOtherDevices, listFailure)
            ElseIf rPower.Checked Then
                strDev = getCodeFromList(arrPower, listFailure)
            ElseIf rPrinterFax.Checked Then
                strDev = getCodeFromList(arrPrinterFax, listFailure)
            ElseIf rSystemboardCPU.Checked Then
                strDev = getCodeFromList(arrSystemboardCPU, listFailure)
            End If

        End If

        ' The returned-unused option overrides all built parts. "JNMG08" joins the table codes for
        ' OS "Not Applicable" (J), fail mode "Not Applicable" (N), "Return/No Action" (M) and
        ' "Good Unused Part" (G08).
        If rReturnedUnused.Checked Then
            TxtErrCode.Text = "JNMG08"
        Else
            ' Unchosen parts keep their placeholders. With only Linux picked, the result is
            ' "C*****".
            TxtErrCode.Text = strOS & strFM & strSA & strDev
        End If

        ' Make sure the error code has no wildcards in it before enabling the "Copy to the clipboard" feature
        If InStr(TxtErrCode.Text, "*") = 0 Then
            ' InStr is 1-based and returns 0 only when "*" is absent, so "CRKE14" enables both
            ' copy commands while "C*****" keeps them off.
            btnCopy.Enabled = True
            CopyToolStripMenuItem.Enabled = True
        Else
            btnCopy.Enabled = False
            CopyToolStripMenuItem.Enabled = False
        End If
        ' New is enabled on every rebuild, even when every part is still a placeholder, as happens
        ' right after a category is first checked, since resetDev calls here.
        btnNew.Enabled = True
        NewToolStripMenuItem.Enabled = True

    End Sub
    ''' <summary>
    ''' Clears first, so refilling the shared listFailure on each category change replaces its items
    ''' rather than appending. GetLength(0) is the row count, and rows are added in order, which
    ''' keeps SelectedIndex usable as a row number. Clearing a list that has a selection raises
    ''' SelectedIndexChanged with -1, which the handlers ignore.
    ''' </summary>
    Sub populateListBox(ByVal arrToUse As System.Array, ByVal listToUse As System.Windows.Forms.ListBox)

        Dim I As Integer

        listToUse.Items.Clear()
        For I = 0 To arrToUse.GetLength(0) - 1
            listToUse.Items.Add(arrToUse(I, 0))
        Next I

    End Sub


    Private Sub listFailure_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listFailure.SelectedIndexChanged

        ' Refilling listFailure on a category change raises this with -1; skipping it keeps
        ' DEVisSet False until the user picks a row.
        If listFailure.SelectedIndex = -1 Then Exit Sub
        ' Unlike the other three list handlers, this one leaves rReturnedUnused as it is, so while
        ' that option is checked the shown code stays fixed.
        DEVisSet = True
        Call updateErrCode()

    End Sub
    ''' <summary>
    ''' With no As clause this returns Object, and assigning it to strDev converts it to String.
    ''' arrToUse must be two-dimensional with the code in column 1, and listToUse must have a
    ''' selection, since index -1 is outside the array.
    ''' </summary>
    Function getCodeFromList(ByVal arrToUse As Array, ByVal listToUse As ListBox)

        Return arrToUse(listToUse.SelectedIndex, 1)

    End Function
    ''' <summary>
    ''' Switching radios raises CheckedChanged on both the button losing its check and the one
    ''' gaining it; only the one now checked acts.
    ''' </summary>
    Private Sub rGeneral_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rGeneral.CheckedChanged

        If rGeneral.Checked Then
            ' The refill must come from the same table updateErrCode reads for this radio, or
            ' SelectedIndex would point at rows of a different table.
            populateListBox(arrGeneral, listFailure)
            ' The new list has no selection, so the device part goes back to its placeholder.
            resetDev()
        End If

    End Sub

    Private Sub rCommunications_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rCommunications.CheckedChanged

        If rCommunications.Checked Then
            populateListBox(arrCommunications, listFailure)
            resetDev()
        End If

    End Sub
    Private Sub rDisplay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rDisplay.CheckedChanged

        If rDisplay.Checked Then
            populateListBox(arrDisplay, listFailure)
            resetDev()
        End If

    End Sub


    Private Sub rDrivesMassStorage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rDrivesMassStorage.CheckedChanged

        If rDrivesMassStorage.Checked Then
            populateListBox(arrDrivesMassStorage, listFailure)
            resetDev()
        End If

    End Sub


    ''' <summary>
    ''' Same refill-and-reset steps as rGeneral, with the removable-drive table.
    ''' </summary>
    Private Sub rDrivesRemovable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rDrivesRemovable.CheckedChanged
        If rDrivesRemovable.Checked Then
            populateListBox(arrDrivesRemovable, listFailure)
            resetDev()
        End If
    End Sub

    Private Sub rInputDevices_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rInputDevices.CheckedChanged

        If rInputDevices.Checked Then
            populateListBox(arrInputDevices, listFailure)
            resetDev()
        End If
    End Sub
    Private Sub rOtherDevices_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rOtherDevices.CheckedChanged

        If rOtherDevices.Checked Then
            populateListBox(arrOtherDevices, listFailure)
            resetDev()
        End If
    End Sub


    Private Sub rPower_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rPower.CheckedChanged

        If rPower.Checked Then
            populateListBox(arrPower, listFailure)
            resetDev()
        End If
    End Sub
    Private Sub rPrinterFax_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rPrinterFax.CheckedChanged
        If rPrinterFax.Checked Then
            populateListBox(arrPrinterFax, listFailure)
            resetDev()
        End If
    End Sub


    ''' <summary>
    ''' Each of the ten category handlers pairs one radio with one table. Adding a category needs a
    ''' table, a handler like these, and a matching branch in updateErrCode.
    ''' </summary>
    Private Sub rSystemboardCPU_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rSystemboardCPU.CheckedChanged
        If rSystemboardCPU.Checked Then
            populateListBox(arrSystemboardCPU, listFailure)
            resetDev()
        End If
    End Sub
    ''' <summary>
    ''' Clearing DEVisSet is what stops the next updateErrCode from indexing the refilled
    ''' listFailure with SelectedIndex -1. Restoring "***" turns the copy commands off until a new
    ''' failure is picked.
    ''' </summary>
    Private Sub resetDev()

        strDev = "***"
        DEVisSet = False
        Call updateErrCode()

    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes the form; nothing is saved, since the code lives only in TxtErrCode and on the
        ' clipboard.
        Me.Close()
    End Sub
    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' After the reset in Load, this button is enabled only by updateErrCode when its text has
        ' no "*", so what is copied is a complete six-character code or the fixed returned-unused
        ' code.
        Clipboard.SetText(TxtErrCode.Text)
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Same as btnCancel.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Empties TxtErrCode instead of showing placeholders, and disables the copy and New commands
    ''' directly, since updateErrCode is not called. It does not touch rReturnedUnused, which lets
    ''' that option's handler reset everything and still show its fixed code; callers that want a
    ''' full reset uncheck it themselves.
    ''' </summary>
    Public Sub doReset()

        ' Flags
        TxtErrCode.Text = ""
        ' These must match the field defaults, since updateErrCode shows a part's placeholder
        ' until its flag is set.
        strOS = "*"
        strFM = "*"
        strSA = "*"
        strDev = "***"

        ' Flags go false before the lists are cleared, so no later updateErrCode reads an empty
        ' list.
        OSisSet = False
        FMisSet = False
        SAisSet = False
        DEVisSet = False

        btnCopy.Enabled = False
        btnNew.Enabled = False

        ' Empty List Boxes
        listOS.Items.Clear()
        listFailMode.Items.Clear()
        listServiceAction.Items.Clear()
        ' listFailure stays empty after the reset, because no category is left checked to refill
        ' it.
        listFailure.Items.Clear()

        NewToolStripMenuItem.Enabled = False
        CopyToolStripMenuItem.Enabled = False

        ' Setting Checked to False raises CheckedChanged, but the category handlers act only on
        ' True, so this neither refills listFailure nor calls resetDev.
        rGeneral.Checked = False
        rCommunications.Checked = False
        rDisplay.Checked = False
        rDrivesMassStorage.Checked = False
        rDrivesRemovable.Checked = False
        rInputDevices.Checked = False
        rOtherDevices.Checked = False
        rPower.Checked = False
        rPrinterFax.Checked = False
        rSystemboardCPU.Checked = False

        ' Items are added without selecting any, so the flags stay false until the user picks from
        ' each list.
        populateListBox(arrOS, listOS)
        populateListBox(arrFailMode, listFailMode)
        populateListBox(arrServiceAction, listServiceAction)

    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Call doReset()
        ' Same order as in Load: a full reset, then the returned-unused option is cleared without
        ' triggering its handler.
        rReturnedUnused.Checked = False
    End Sub

    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' Same steps as the New menu item.
        Call doReset()
        rReturnedUnused.Checked = False
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        ' Shares its enabled state with btnCopy, since updateErrCode and doReset switch both
        ' together.
        Clipboard.SetText(TxtErrCode.Text)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Show opens the about box without blocking this form.
        AboutBox1.Show()
    End Sub

    Private Sub rReturnedUnused_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rReturnedUnused.CheckedChanged
        ' Acts only on becoming checked. The reset clears every choice and list, then
        ' updateErrCode, with all flags false, writes "JNMG08" and enables copy and New.
        ' Unchecking does nothing here; the built code returns only when a later selection calls
        ' updateErrCode.
        If rReturnedUnused.Checked Then
            doReset()
            updateErrCode()
        End If
    End Sub

End Class
