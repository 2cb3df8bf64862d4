Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.IO

Module UtilModule

    '***********************************************************************
    '********************ALLWAYS UPDATE VERSION NO****************************
    'ver is used in MODMENUN(HERE),MODCHECKN AND FORM3( MAIL PROGRAM )
    Public ver As String = Trim(Right(Form1.verLabel.Text, 8))
    Public compsetupln As Integer = 2048
    Public pinsetupln As Integer = 250
    Public SUln As Integer = 1024
    Public utln As Integer = 704

    '***********************************************************************
    Public I As Integer
    Public J As Integer
    Public H As Integer 'used on Menu.frm and menu1.. for storing file handles so can be called directley
    Public CheckExit As Integer

    Public loadheadfile As Integer
    Public SortIndex As Integer
    Public code As String
    Public password As Integer 'used on menu1 for password protection number
    Public Timenow As String
    Public NetPath As String
    Public computer As String
    Public Rub As String
    Public d As String
    Public doctype As String 'used for storing key doc code for this entry
    '****************************************************************************
    'This is used for any messages send from this menu to sub program
    '****************************************************************************
    Public message As String
    Public loadpro As Integer
    Public backstart As Integer
    Public bizName As String
    Public backpath As String
    Public backFrom As String

    '******************** Global Datestuff**************************************
    Public dateday0 As String
    Public datemonth0 As String
    Public datedash0 As String
    Public dateyear0 As String
    Public todaynumber As Double

    'util.fil
    Structure Utilfil
        <VBFixedString(1)> Public EmgNum0 As String     ' 1... variables are initial setting variables
        <VBFixedString(15)> Public serialNum0 As String
        <VBFixedString(2)> Public ComputerNum0 As String
        <VBFixedString(1)> Public CompanyNum0 As String
        <VBFixedString(1)> Public windowsXP0 As String
        <VBFixedString(25)> Public Bname10 As String
        <VBFixedString(100)> Public Bpath10 As String
        <VBFixedString(25)> Public Bname20 As String
        <VBFixedString(100)> Public Bpath20 As String
        <VBFixedString(25)> Public Bname30 As String
        <VBFixedString(100)> Public Bpath30 As String
        <VBFixedString(25)> Public Bname40 As String
        <VBFixedString(100)> Public Bpath40 As String
        <VBFixedString(25)> Public Bname50 As String
        <VBFixedString(100)> Public Bpath50 As String
    End Structure   'total  645 bytes

    Public Utilfile0 As Utilfil

    'Company Setup.fil
    Structure CompSetup
        <VBFixedString(1)> Public AlwaysToolbar0 As String  '1.. file no.0
        <VBFixedString(1)> Public ChangeToToolbar0 As String
        <VBFixedString(4)> Public leftToolbar0 As String
        <VBFixedString(2)> Public BackDrive0 As String
        <VBFixedString(1)> Public BackPictures0 As String
        <VBFixedString(1)> Public BackDocman0 As String
        <VBFixedString(1)> Public BackAuto0 As String  'automatic backup
        <VBFixedString(5)> Public BackTime0 As String  'automatic backup time date last done
        <VBFixedString(1)> Public backcopys0 As String
        <VBFixedString(1)> Public backcompany10 As String
        <VBFixedString(1)> Public backcompany20 As String
        <VBFixedString(1)> Public backcompany30 As String
        <VBFixedString(1)> Public backcompany40 As String
        <VBFixedString(1)> Public backcompany50 As String
        <VBFixedString(525)> Public spare0 As String 'rearrange common setting ex home/office into this file
    End Structure 'total 547 bytes

    Public CompSetup0 As CompSetup 'Strore company information

    Structure AllSetup
        <VBFixedString(6)> Public notUSED0 As String  'CHGE add card details by interval 6 so 5 max .. 1..when selecting cards files to load
        <VBFixedString(12)> Public spare10 As String
        <VBFixedString(4)> Public taxdefault0 As String
        <VBFixedString(1)> Public TaxBeforMarkup0 As String
        <VBFixedString(1)> Public gstaccrual0 As String
        <VBFixedString(2)> Public startmonth0 As String
        <VBFixedString(1)> Public DeposCashCk0 As String
        <VBFixedString(1)> Public DeposChqCk0 As String
        <VBFixedString(1)> Public DeposOtherCk0 As String
        <VBFixedString(3)> Public remitNumber0 As String
        <VBFixedString(15)> Public noNum0 As String
        <VBFixedString(15)> Public InvCodeName0 As String
        <VBFixedString(15)> Public InvSpareName0 As String
        <VBFixedString(15)> Public InvOrderName0 As String
        <VBFixedString(15)> Public InvjobName0 As String
        <VBFixedString(4)> Public InvPerBook0 As String
        <VBFixedString(1)> Public PointsPerDoll0 As String
        <VBFixedString(15)> Public OrdCodeName0 As String
        <VBFixedString(15)> Public OrdSpareName0 As String
        <VBFixedString(4)> Public OrdPerBook0 As String
        <VBFixedString(14)> Public MySTaxNum0 As String
        <VBFixedString(3)> Public deletedays0 As String
        <VBFixedString(2)> Public interval0 As String
        <VBFixedString(1)> Public soundAlarm0 As String
        <VBFixedString(8)> Public card1name0 As String
        <VBFixedString(8)> Public card2name0 As String
        <VBFixedString(8)> Public card3name0 As String
        <VBFixedString(8)> Public card4name0 As String
        <VBFixedString(8)> Public card5name0 As String
        <VBFixedString(3)> Public card1cat0 As String
        <VBFixedString(3)> Public card2cat0 As String
        <VBFixedString(3)> Public card3cat0 As String
        <VBFixedString(3)> Public card4cat0 As String
        <VBFixedString(3)> Public card5cat0 As String
        <VBFixedString(3)> Public chequecat0 As String
        <VBFixedString(3)> Public eftposcat0 As String
        <VBFixedString(3)> Public cashcat0 As String
        <VBFixedString(2)> Public card1bank0 As String
        <VBFixedString(2)> Public card2bank0 As String
        <VBFixedString(2)> Public card3bank0 As String
        <VBFixedString(2)> Public card4bank0 As String
        <VBFixedString(2)> Public card5bank0 As String
        <VBFixedString(2)> Public chequebank0 As String
        <VBFixedString(2)> Public eftposbank0 As String
        <VBFixedString(2)> Public cashbank0 As String
        <VBFixedString(4)> Public custCardPre0 As String
        <VBFixedString(774)> Public spare0 As String 'EXTRA ROOM NEED FOR FURTHER CAT'S
    End Structure 'total 1025 bytes

    Public AllSetup0 As AllSetup

    Structure head
        <VBFixedString(100)> Public textdata0 As String
        <VBFixedString(40)> Public fontname0 As String
        <VBFixedString(20)> Public colorname0 As String
        <VBFixedString(2)> Public sizenum0 As String
        <VBFixedString(1)> Public boldtype0 As String
        <VBFixedString(1)> Public ittype0 As String
        <VBFixedString(1)> Public underline0 As String
        <VBFixedString(6)> Public toppos0 As String
        <VBFixedString(6)> Public leftpos0 As String
        <VBFixedString(3)> Public width0 As String
        <VBFixedString(3)> Public height0 As String
        <VBFixedString(9)> Public spare0 As String
    End Structure 'total 192 bytes

    'head.fil

    Public HEAD0(18) As head  'name,add, etc on forms1
    Structure alarmRec
        <VBFixedString(10)> Public Recnum0 As String     '1
        <VBFixedString(10)> Public diarynum0 As String   'number same as diary filenumber
        <VBFixedString(2)> Public month0 As String
        <VBFixedString(2)> Public day0 As String
        <VBFixedString(4)> Public year0 As String
        <VBFixedString(5)> Public time0 As String    'time on the diary filenumber
        <VBFixedString(1)> Public company0 As String  'N or "" for company other than self
        <VBFixedString(40)> Public name0 As String
        <VBFixedString(30)> Public contact0 As String
        <VBFixedString(40)> Public address0 As String
        <VBFixedString(30)> Public city0 As String
        <VBFixedString(14)> Public phone0 As String
        <VBFixedString(14)> Public mob0 As String
        <VBFixedString(5)> Public alarmtime0 As String 'time for alarm to be sounded
        <VBFixedString(2)> Public user0 As String
        <VBFixedString(251)> Public description0 As String
    End Structure 'total 460 bytes

    Public alarmLn As Integer = 460

    Public alarmrec0 As alarmRec ' for all 8 11/2001
    Public diaryArray0() As alarmRec  'stores upcomming alarm diary entrys sorted in date order
    Public tempalarmrec0 As alarmRec
    Public alarmEndi As Integer 'number of old diary entrys added 23/01/04 upto 50 needs to be same as above array
    Public alarmrecnum As Integer

    Structure pinSetup
        <VBFixedString(4)> Public pinMaster0 As String  '1.. 0 at the end
        <VBFixedString(4)> Public pinBackup0 As String
        <VBFixedString(4)> Public pinUNins0 As String
        <VBFixedString(4)> Public pinPhone0 As String
        <VBFixedString(4)> Public pinDiary0 As String
        <VBFixedString(4)> Public pinPrice0 As String
        <VBFixedString(4)> Public pinOrder0 As String
        <VBFixedString(4)> Public pinCredit0 As String

        <VBFixedString(4)> Public pinPoint0 As String
        <VBFixedString(4)> Public pinLedger0 As String
        <VBFixedString(4)> Public pinInvoice0 As String
        <VBFixedString(4)> Public pinChange0 As String
        <VBFixedString(4)> Public pinRemote0 As String
        <VBFixedString(40)> Public EmailSMTP0 As String
        <VBFixedString(40)> Public EmailAdd0 As String
        <VBFixedString(1)> Public useOutlook0 As String
        <VBFixedString(2)> Public user0 As String
        <VBFixedString(1)> Public catsort0 As String
        <VBFixedString(4)> Public PhComPort0 As String
        <VBFixedString(6)> Public PhBaudRate0 As String
        <VBFixedString(20)> Public smtpUser0 As String
        <VBFixedString(10)> Public smtpPassword0 As String 'bytes 176
        <VBFixedString(74)> Public spare0 As String 'bytes 250 0 at the end
    End Structure 'total 250 bytes

    Public pinSetup0 As pinSetup 'used to inter passwords for protected departments

    'selection of numbers for pupup variables
    Structure pupy
        <VBFixedString(10)> Public nam0 As String
        <VBFixedString(10)> Public stat0 As String
        <VBFixedString(10)> Public number0 As String
    End Structure

    '************* pupup file name stat number******************
    Public pupfile0 As pupy
    '**********************************************************

    Public alinex As Integer

    Public aliney As Integer

    Public LogoImage As System.Drawing.Bitmap

    '**********************************************************************

    '****************************Default font Setting

    Public PFontName As String = "Arial"
    Public PFontSize As Integer = 10
    Public PFontBold As Boolean = False
    Public PFontItalic As Boolean = False
    Public PFontUnderline As Boolean = False
    Public PForeColor As System.Drawing.Color = Color.Black
    Public PDrawWidth As Single = 0.5

    Public Function BCaseF(ByVal textdata As String) As String

        Dim i As Integer

        'used to make the first character of words in the string upper case

        If Trim(textdata).Length < 2 Then
            textdata = UCase(textdata + " ")

            Return (textdata)
        End If

        Mid(textdata, 1, 1) = UCase(Mid(textdata, 1, 1))

        For i = 2 To Len(textdata)

            If Mid(textdata, i - 1, 1) = " " Or Mid(textdata, i - 1, 1) = "." Or Mid(textdata, i - 1, 1) = "," Then Mid(textdata, i, 1) = UCase(Mid(textdata, i, 1))

        Next i

        Return (textdata + " ")

    End Function

    Public Sub ArraySort(ByRef arr As Array, ByVal insortindex As Integer, ByVal start As Integer, ByVal last As Integer)



        'this is used to sort by number on the document invoice and order numbers 99 sort

        SortIndex = insortindex
        Dim i As Integer

        '**************put array into string array for sorting
        Dim TAdd(UBound(arr)) As String
        For i = 0 To UBound(arr)
            TAdd(i) = arr(i).ToString


        Next

        '*************sort the array using the last arr which is the rec1.num number or temp.vallue
        Array.Sort(TAdd, arr, start, last - start + 1)

    End Sub



    Private Function GetFontFromRecordf(ByVal rcnum As Integer) As Font

        Dim tempfont As Font
        If Trim(HEAD0(rcnum).fontname0).Equals("") Then
            HEAD0(rcnum).fontname0 = "Times New Roman"
        End If
        tempfont = New Font(Trim(HEAD0(rcnum).fontname0), CSng(HEAD0(rcnum).sizenum0), System.Drawing.FontStyle.Regular)

        If HEAD0(rcnum).boldtype0.Equals("1") Then
            tempfont = New Font(tempfont, tempfont.Style Or System.Drawing.FontStyle.Bold)

        End If

        If HEAD0(rcnum).ittype0.Equals("1") Then
            tempfont = New Font(tempfont, tempfont.Style Or System.Drawing.FontStyle.Italic)

        End If

        If HEAD0(rcnum).underline0.Equals("1") Then
            tempfont = New Font(tempfont, tempfont.Style Or System.Drawing.FontStyle.Underline)

        End If

        Return tempfont

    End Function

    Public Sub LOADHEAD()


        For I = 1 To 18
            ' typ is the number used to select the header field number on the Header.fil file
            loadone("lhead1.fil", 18, I, 5, 192)
        Next I

        ' this loads the company information setup from the header.fil file and displays it on the form.
        'rcnum sel


        On Error Resume Next
        '*******if directory is incorrect is ACCESS the main form is not displayed

        Form1.NameLabel.Font = GetFontFromRecordf(1)
        Form1.NameLabel.Text = Trim(HEAD0(1).textdata0)
        Form1.NameLabel.Top = CInt(Val(HEAD0(1).toppos0) - 10)
        Form1.NameLabel.Left = CInt(Val(HEAD0(1).leftpos0))
        Form1.NameLabel.ForeColor = Color.FromName(Trim(HEAD0(1).colorname0))

        Form1.AddressLabel.Font = GetFontFromRecordf(2)
        Form1.AddressLabel.Text = Trim(HEAD0(2).textdata0)
        Form1.AddressLabel.Top = CInt(Val(HEAD0(2).toppos0) - 10)
        Form1.AddressLabel.Left = CInt(Val(HEAD0(2).leftpos0))
        Form1.AddressLabel.ForeColor = Color.FromName(Trim(HEAD0(2).colorname0))

        Form1.CityPostLabel.Font = GetFontFromRecordf(3)
        Form1.CityPostLabel.Text = Trim(HEAD0(3).textdata0)
        Form1.CityPostLabel.Top = CInt(Val(HEAD0(3).toppos0) - 10)
        Form1.CityPostLabel.Left = CInt(Val(HEAD0(3).leftpos0))
        Form1.CityPostLabel.ForeColor = Color.FromName(Trim(HEAD0(3).colorname0))

        Form1.PhoneLabel.Font = GetFontFromRecordf(4)
        Form1.PhoneLabel.Text = Trim(HEAD0(4).textdata0)
        Form1.PhoneLabel.Top = CInt(Val(HEAD0(4).toppos0) - 10)
        Form1.PhoneLabel.Left = CInt(Val(HEAD0(4).leftpos0))
        Form1.PhoneLabel.ForeColor = Color.FromName(Trim(HEAD0(4).colorname0))

        Form1.ABNLabel.Font = GetFontFromRecordf(5)
        Form1.ABNLabel.Text = Trim(HEAD0(5).textdata0)
        Form1.ABNLabel.Top = CInt(Val(HEAD0(5).toppos0) - 10)
        Form1.ABNLabel.Left = CInt(Val(HEAD0(5).leftpos0))
        Form1.ABNLabel.ForeColor = Color.FromName(Trim(HEAD0(5).colorname0))

        Form1.EmailLabel.Font = GetFontFromRecordf(6)
        Form1.EmailLabel.Text = Trim(HEAD0(6).textdata0)
        Form1.EmailLabel.Top = CInt(Val(HEAD0(6).toppos0) - 10)
        Form1.EmailLabel.Left = CInt(Val(HEAD0(6).leftpos0))
        Form1.EmailLabel.ForeColor = Color.FromName(Trim(HEAD0(6).colorname0))

        Form1.Spare1Label.Font = GetFontFromRecordf(7)
        Form1.Spare1Label.Text = Trim(HEAD0(7).textdata0)
        Form1.Spare1Label.Top = CInt(Val(HEAD0(7).toppos0) - 10)
        Form1.Spare1Label.Left = CInt(Val(HEAD0(7).leftpos0))
        Form1.Spare1Label.ForeColor = Color.FromName(Trim(HEAD0(7).colorname0))

        Form1.Spare2Label.Font = GetFontFromRecordf(8)
        Form1.Spare2Label.Text = Trim(HEAD0(8).textdata0)
        Form1.Spare2Label.Top = CInt(Val(HEAD0(8).toppos0) - 10)
        Form1.Spare2Label.Left = CInt(Val(HEAD0(8).leftpos0))
        Form1.Spare2Label.ForeColor = Color.FromName(Trim(HEAD0(8).colorname0))

        'load garronex logo
        If File.Exists(NetPath + Trim(HEAD0(17).textdata0)) Then
            Form1.BizPic.Image = New Bitmap((NetPath + Trim(HEAD0(17).textdata0)).Replace("\", "/"))
            Form1.BizPic.Top = CInt(Val(HEAD0(17).toppos0) - 10)
            Form1.BizPic.Left = CInt(Val(HEAD0(17).leftpos0))
            Form1.BizPic.Width = CInt(Val(HEAD0(17).width0))
            Form1.BizPic.Height = CInt(Val(HEAD0(17).height0))
        Else
            HEAD0(17).textdata0 = ""
            Form1.BizPic.Image = New Bitmap(My.Resources.white)
        End If


    End Sub
    Public Sub loaddate()


        dateday0 = Right("0" + LTrim(Str(DateAndTime.Day(Now))), 2)
        datemonth0 = Right("0" + LTrim(Str(Month(Now))), 2)
        datedash0 = "-"
        dateyear0 = Mid(Str(Year(Now)), 2, 4)

        todaynumber = Val(dateyear0) * 360 + Val(datemonth0) * 30 + Val(dateday0)

    End Sub

    Public Sub LOADDiaryFile(ByVal openname As String, ByRef DiaryEndi As Integer, ByVal ln As Integer)

        ' This is a stream reader 11/4/06
        ' openname .. file name to open
        ' Diaryendi .. the record number
        ' ln .. the record length



        Dim I As Integer
        Dim J As Integer

        J = 0
        On Error GoTo L0

        'open files
        Dim F As System.IO.FileStream
        I = 1
        'use readshare
        F = New FileStream(openname, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, ln)
        I = Val(F.Length) / ln ' number of entry's needed in array to store all entrys
        ReDim diaryArray0(50)
        Dim sr As System.IO.StreamReader = New StreamReader(F)
        Dim c(ln) As Char
        Dim k As Integer = 0
        For k = 1 To I
            sr.ReadBlock(c, 0, ln)
            If Val(Mid(c, 11, 10)) > 0 Then
                Dim d1 As New Date(Now.Year, Date.Now.Month, Date.Now.Day, Date.Now.Hour, Date.Now.Minute, 0)
                Dim d2 As New Date(Val(Mid(c, 25, 4)), Val(Mid(c, 21, 2)), Val(Mid(c, 23, 2)), Val(Mid(c, 203, 2)), Val(Mid(c, 206, 2)), 0)
                '      Now  must be > d2
                If Date.Compare(d1, d2) >= 0 Then
                    DiaryEndi = DiaryEndi + 1
                    diaryArray0(DiaryEndi).Recnum0 = Mid(c, 1, 10)
                    diaryArray0(DiaryEndi).diarynum0 = Mid(c, 11, 10)
                    diaryArray0(DiaryEndi).month0 = Mid(c, 21, 2)
                    diaryArray0(DiaryEndi).day0 = Mid(c, 23, 2)
                    diaryArray0(DiaryEndi).year0 = Mid(c, 25, 4)
                    diaryArray0(DiaryEndi).time0 = Mid(c, 29, 5)
                    diaryArray0(DiaryEndi).company0 = Mid(c, 34, 1)
                    diaryArray0(DiaryEndi).name0 = Mid(c, 35, 40)
                    diaryArray0(DiaryEndi).contact0 = Mid(c, 75, 30)
                    diaryArray0(DiaryEndi).address0 = Mid(c, 105, 40)
                    diaryArray0(DiaryEndi).city0 = Mid(c, 145, 30)
                    diaryArray0(DiaryEndi).phone0 = Mid(c, 175, 14)
                    diaryArray0(DiaryEndi).mob0 = Mid(c, 189, 14)
                    diaryArray0(DiaryEndi).alarmtime0 = Mid(c, 203, 5)
                    diaryArray0(DiaryEndi).user0 = Mid(c, 208, 2)
                    diaryArray0(DiaryEndi).description0 = Mid(c, 210, 251)
                End If
            End If
        Next k
        sr = Nothing
        F.Close()
        Exit Sub
L0:

        '*************** open error handler********************

        If Err.Number = 70 Or Err.Number = 75 Then
            System.Threading.Thread.Sleep(1000)
            J = J + 1
            If J = 4 Then

                If MsgBox(openname + " is " + Err.Description + " - " + Str(Err.Number), MsgBoxStyle.RetryCancel Or MsgBoxStyle.SystemModal, "File locked") = MsgBoxResult.Retry Then
                    Resume
                End If
            Else
                Resume
            End If
        End If

        sr = Nothing
        If Not F Is Nothing Then
            F.Close()
        End If
        FileClose(2)
        MsgBox(openname + Str(DiaryEndi) + "OR a Record could not be loaded " + Err.Description)
        I = 0


        '**********************end of error routines************************

    End Sub

    Public Sub PUP(ByVal Param1 As String, ByRef Param2 As String, ByVal Param3 As Integer)

        '*****************************************************************************************************************************
        'Param1 is the prefix of the set up file syst.dll and sysp.dll   or FTF for full time friend
        'Param2 is a string containing any numbers for the timed set up option leave empty in other cases
        'param3 is the options as follows
        '       1 is to create the files for 30 day only
        '       2 is to set up 90 day only option
        '       3 is full time friend unlock
        '       4 is for timed option for both 30 and 90 day option such as TAM01-21
        '       5 is for locked program using PUP legacy system
        '       6 is for to just expire using the pup using the Param1 prefix

        Param1 = LCase(Param1)
        '***************************************************
        dateday0 = Right("0" + LTrim(Str(DateAndTime.Day(Now))), 2)
        datemonth0 = Right("0" + LTrim(Str(Month(Now))), 2)
        datedash0 = "-"
        dateyear0 = Mid(Str(Year(Now)), 2, 4)

        todaynumber = Val(dateyear0) * 360 + Val(datemonth0) * 30 + Val(dateday0)


        '***************************************************
        Dim comchar As String

        Dim ComputerDrive As System.IO.DriveInfo

        comchar = Mid(CurDir(), 1, 2)
        ComputerDrive = New System.IO.DriveInfo(comchar)
        Dim rub3 As Integer
        Dim rub6 As Integer
        rub3 = Hour(Now)
        Dim volname As String = Mid(ComputerDrive.VolumeLabel & "         ", 1, 10)
        Dim rub1 As Integer
        Dim rub2 As Integer
        Dim rub7 As Integer


        Select Case Param3

            Case 1

                pupfile0.nam0 = volname.PadRight(10)
                pupfile0.stat0 = (Val(todaynumber) + Val(Param2)).ToString.PadRight(10)
                pupfile0.number0 = (rub3 * Minute(Now) + 256).ToString.PadRight(10)


                'saving one number and number from system.dll file to another file
                rub1 = 1
                rub2 = 1
                Dim file1 As String
                file1 = LCase(Param1) + "syst.dll"
                saveNoPath(file1, rub1, rub2, 30, 30)

                rub1 = 1
                rub2 = 1
                Dim file2 As String
                file2 = LCase(Param1) + "sysp.dll"
                saveNoPath(file2, rub2, rub1, 30, 30)

            Case 2

                Dim file2 As String
                file2 = Param1 + "syst.dll"
                rub1 = 1
                rub2 = 1
                loadNoPath(file2, rub2, rub1, 30, 30)

                Param2 = (Val(pupfile0.number0)).ToString
                If Val(Param2) < 256 Then
                    Param2 = (rub3 * Minute(Now) + 256).ToString
                End If

            Case 3
                Dim file5 As String
                file5 = Param1 + "syst.dll"
                rub2 = 1
                rub1 = 1
                loadNoPath(file5, rub2, rub1, 30, 30)


                'expired function
                Param2 = Trim(Param2) '30
                rub6 = Len(Param2) 'length


                If Mid(Param2, 1, 5) = "-6076" Then GoTo L0


                If Mid(Param2, 1, rub6 - 3) = Fix((Val(pupfile0.number0)) * 3 / 2).ToString Then GoTo L0
                If Mid(Param2, 1, rub6 - 3) = Fix((Val(datemonth0) + Val(dateyear0)) * 3 / 2).ToString Then GoTo L0
                MsgBox("Password Number is incorrect", MsgBoxStyle.Exclamation, "Password")
                End
                Exit Sub
L0:

                ' full time friend in the last option
                If Right(Trim(Param2), 1) = "9" And UCase(Param1) = "FTF" Then
                    pupfile0.nam0 = volname.PadRight(10)
                    pupfile0.stat0 = "2060".PadRight(10)
                    pupfile0.number0 = (rub3 * Minute(Now) + 256).ToString.PadRight(10)

                    'save pup

                    Dim file6 As String
                    file6 = Param1 + "syst.dll"
                    rub2 = 1
                    rub1 = 1
                    saveNoPath(file6, rub2, rub1, 30, 30)

                    ' If the Serial number is a full time friend than set up the sysp.dll as well !

                    If UCase(Mid(Utilfile0.serialNum0, 4, 1)) = "S" Or UCase(Mid(Utilfile0.serialNum0, 5, 1)) = "S" Or UCase(Mid(Utilfile0.serialNum0, 6, 1)) = "S" Then
                        Dim file7 As String
                        file7 = Param1 + "sysp.dll"
                        rub2 = 1
                        rub1 = 1
                        saveNoPath(file7, rub2, rub1, 30, 30)

                    End If
                    Exit Sub
                End If

                ' this the 90 day code from key in the last option
                If Right(Trim(Param2), 1) = "3" Then
                    pupfile0.nam0 = volname.PadRight(10)
                    rub7 = Val(Mid(Param2, rub6 - 2, 2))

                    If rub7 > 12 Then rub7 = 12

                    pupfile0.stat0 = (todaynumber + (rub7 * 30)).ToString.PadRight(10)
                    pupfile0.number0 = (rub3 * Minute(Now) + 256).ToString.PadRight(10)

                    'save pup
                    Dim file6 As String
                    file6 = Param1 + "syst.dll"
                    rub2 = 1
                    rub1 = 1
                    saveNoPath(file6, rub2, rub1, 30, 30)

                    ' If the Serial number is a full time friend than set up the sysp.dll as well !

                    If UCase(Mid(Utilfile0.serialNum0, 4, 1)) = "S" Or UCase(Mid(Utilfile0.serialNum0, 5, 1)) = "S" Or UCase(Mid(Utilfile0.serialNum0, 6, 1)) = "S" Then
                        Dim file7 As String
                        file7 = Param1 + "sysp.dll"
                        rub2 = 1
                        rub1 = 1
                        saveNoPath(file7, rub2, rub1, 30, 30)

                    End If

                    Exit Sub
                End If

                d = ""
                Exit Sub


            Case 4, 5

                Dim file7 As String
                file7 = Param1 + "syst.dll"
                rub2 = 1
                rub1 = 1
                loadNoPath(file7, rub2, rub1, 30, 30)

                If Not (Trim(pupfile0.nam0) = Trim(volname)) Then GoTo L1 'not computer protection different Companys  or not set
                If Val(pupfile0.stat0) = 2060 Then
                    Param2 = "360"
                    Exit Sub
                End If
                I = Val(pupfile0.stat0) - todaynumber
                If I > 390 Then GoTo L1 'incorrect date setup as it is over a year

                'if less than one zero the program (later so the user can have some time to purchase password)
                If I < 1 Then GoTo L1
                Param2 = I.ToString
                Exit Sub

L1:
                'this locks the program when not paid for or time is up
                'reset the pup to lock the program
                pupfile0.nam0 = volname.PadRight(10)
                pupfile0.stat0 = (Val(todaynumber) - 1.0).ToString.PadRight(10)
                pupfile0.number0 = (rub3 * Minute(Now) + 256).ToString.PadRight(10)

                Dim file8 As String
                file8 = Param1 + "syst.dll"
                rub2 = 1
                rub1 = 1
                saveNoPath(file8, rub2, rub1, 30, 30)

                Dim file9 As String
                file9 = Param1 + "sysp.dll"
                rub2 = 1
                rub1 = 1
                saveNoPath(file9, rub2, rub1, 30, 30)

                Param2 = "0"
                If Param3 = 5 Then
                    Exit Sub 'finished here
                End If
                'lock program
                MsgBox("Program Locked Please Unlock from the main menu", MsgBoxStyle.Exclamation Or MsgBoxStyle.SystemModal, "GarroNex Unlock Note")
                End

        End Select

    End Sub

    Public Sub loadone(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal typ As Integer, ByVal ln As Integer)

        ' This sub does the database all loading of
        ' openname .. file name to open
        ' endi ..highest record number of line
        ' rcnum ..  selected record number
        ' typ .. giveing the file name
        Dim I As Integer
        Dim J As Integer
        J = 0
        On Error GoTo L0
        I = 0


        ' typ can be up to 20 for different types of usage
        ' 1   -     Hold for access database---not used
        ' 2   -     accss format
        ' 3   -     names.dat used to store and retrious names in document such as invoice
        ' 4   -     CatNames.dat used to store and retrieve cataloge modes in catlogue
        ' 5   -     Head.dat for storing compay information to be used on all formats
        ' 6   -     AllSetup.dat for general setups to be used by any department
        ' 7   -     CompSetup.dat for company specific information and user defaults such as drive selection
        '           for backup, Toolbar settings etc
        ' 8               Not used
        ' 9               Not used
        ' 10  -   = not used
        ' 11  -   = not used
        ' 12   -     date  stockonhand.dat old file
        ' 13   -     date  stockcost.dat  old file
        ' 14   -     date  Cards.fil old file
        ' 15 - Names.fil current names of clients,suppliers etc
        ' 16 - loads file lccc31f.fil to selected document in docman
        ' 17 - Cades.fil and BizCode.fil loaded to Cades form
        ' 18 - loads terms.fil from termsform to docmanform
        ' 19 - loads a 29 line block into Grantform.dll  for terms text  etc holds 100  records
        'note inventry loads stockrecnum (N#) for use as record names
        ' 20 - loads bizinvstk.fil to stockform as well for N#
        ' 26 loads pinSetup for Passcode protected access to files
        Microsoft.VisualBasic.FileOpen(1, NetPath + openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)
        ' VB RANDOM FILES + L0 = LEN = L = 'ln'  eg L = S * 4 + R * 8 + I * 2 etc
        endi = (Val(Format(LOF(1) / ln, "0")))
        ' above points to the record number falls in above is to give random EOF


        'fileget loads record into accnum0 equal or less than eof

        ' ****************** load**********************************
        If typ = 5 Then
            FileGet(1, HEAD0(rcnum), rcnum)
        End If

        If typ = 6 Then
            FileGet(1, AllSetup0, rcnum)
        End If

        If typ = 7 Then
            FileGet(1, CompSetup0, rcnum)


        End If


        If typ = 26 Then
            FileGet(1, pinSetup0, rcnum)

        End If

        FileClose(1)


        Exit Sub

L0:
        If Err.Number = 70 Or Err.Number = 75 Then
            System.Threading.Thread.Sleep(1000)
            J = J + 1
            If J = 4 Then
                If MsgBox(openname + " is  READ ONLY! " + Err.Description + " - " + Str(Err.Number), MsgBoxStyle.RetryCancel Or MsgBoxStyle.SystemModal, "File locked") = MsgBoxResult.Retry Then
                    Resume
                End If
            Else
                Resume
            End If
        End If

        FileClose(1)
        endi = 0
        MsgBox(openname + " Record could not be loaded " + Str(Err.Number) + " - " + Err.Description)
    End Sub


    Public Sub saveone(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal typ As Integer, ByVal ln As Integer)
        'Openname is file name to open

        'rcnum ..  selected record number
        'typ .. giveing the file name
        Dim J As Integer
        J = 0

        On Error GoTo L0

        Microsoft.VisualBasic.FileOpen(1, NetPath + openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)

        endi = (Val(Format(LOF(1) / ln, "0")))


        If typ = 5 Then
            FilePut(1, HEAD0(rcnum), rcnum)
        End If

        If typ = 6 Then
            FilePut(1, AllSetup0, rcnum)
        End If

        If typ = 7 Then
            FilePut(1, CompSetup0, rcnum)
        End If

        If typ = 16 Then
            FilePut(1, docmanform.Docrec0, rcnum)
        End If


        If typ = 26 Then
            FilePut(1, pinSetup0, rcnum)

        End If


        FileClose(1)


        Exit Sub


L0:
        If Err.Number = 70 Or Err.Number = 75 Then
            System.Threading.Thread.Sleep(1000)
            J = J + 1
            If J = 4 Then
                If MsgBox(openname + " is " + Err.Description + " - " + Str(Err.Number), MsgBoxStyle.RetryCancel Or MsgBoxStyle.SystemModal, "File locked") = MsgBoxResult.Retry Then
                    Resume
                End If
            Else
                Resume
            End If
        End If
        FileClose(1)
        endi = 0
        MsgBox(openname + " Record could not be saved " + Str(Err.Number) + " - " + Err.Description, MsgBoxStyle.Exclamation Or MsgBoxStyle.SystemModal)

    End Sub

    Public Sub saveNoPath(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal typ As Integer, ByVal ln As Integer)

        '**************** openname is file name to open
        'endi is the highest record number of line
        ' rcnum .. is the selected record number
        ' typ .. is key to  given the file name
        ' ln .. record len in bytes

        ' The sub does the database saving to the disk file
        Dim J As Integer
        J = 0

        On Error GoTo L0

        Microsoft.VisualBasic.FileOpen(1, openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)

        endi = (Val(Format(LOF(1) / ln, "0")))

        If typ = 2 Then
            FilePut(1, Utilfile0, rcnum)
        End If

        If typ = 6 Then
            FilePut(1, AllSetup0, rcnum)
        End If

        If typ = 30 Then
            FilePut(1, pupfile0, rcnum)
        End If

        FileClose(1)


        Exit Sub


L0:
        If Err.Number = 70 Or Err.Number = 75 Then
            System.Threading.Thread.Sleep(1000)
            J = J + 1
            If J = 4 Then
                If MsgBox(openname + " is " + Err.Description + " - " + Str(Err.Number), MsgBoxStyle.RetryCancel Or MsgBoxStyle.SystemModal, "File locked") = MsgBoxResult.Retry Then
                    Resume
                End If
            Else
                Resume
            End If

        End If
        FileClose(1)
        endi = 0
        MsgBox(openname + " Record could not be saved " + Str(Err.Number) + " - " + Err.Description, MsgBoxStyle.Exclamation Or MsgBoxStyle.SystemModal)


    End Sub

    Public Sub loadNoPath(ByVal openname As String, ByRef endi As Integer, ByRef rcnum As Integer, ByVal typ As Integer, ByVal ln As Integer)

        'openname is file name to open
        ' endi is the highest record number of line
        ' rcnum is the selected record number
        ' typ is the key number to then tell the file name
        ' ln is the record length

        Dim J As Integer = 0


        On Error GoTo L0

        Microsoft.VisualBasic.FileOpen(1, openname, OpenMode.Random, , OpenShare.LockReadWrite, ln)


        endi = (Val(Format(LOF(1) / ln, "0")))


        If typ = 2 Then
            FileGet(1, Utilfile0, rcnum)
        End If

        If typ = 30 Then
            FileGet(1, pupfile0, rcnum)
        End If


        FileClose(1)

        Exit Sub


L0:
        If Err.Number = 70 Or Err.Number = 75 Then
            System.Threading.Thread.Sleep(1000)
            J = J + 1

            If J = 4 Then
                If MsgBox(openname + " is " + Err.Description + " - " + Str(Err.Number), MsgBoxStyle.RetryCancel Or MsgBoxStyle.SystemModal, "File locked") = MsgBoxResult.Retry Then
                    Resume
                End If
            Else
                Resume
            End If
        End If

        FileClose(1)
        endi = 0
        MsgBox(openname + " Record could not be loaded " + Str(Err.Number) + " - " + Err.Description, MsgBoxStyle.Exclamation Or MsgBoxStyle.SystemModal)


    End Sub

    Public Sub LoadNetPath(ByVal pathnew As String)

        Dim J As Integer

        J = 0

        Do

            pathnew = Trim(pathnew)
            If Not Right(pathnew, 1) = "\" Then
                pathnew = pathnew + "\"
            End If


            Dim Info1 As New FileInfo(pathnew + "catnames.fil")

            If Info1.Exists = False Then
                NetPath = ""
                loadnetset(pathnew + "netset.exe", 1, 1)
            Else

                NetPath = (pathnew)
                Exit Sub

            End If

            If J > 1 Then GoTo L0
            J = J + 1
        Loop


L0:
        Reset()
        If Not (MsgBox(NetPath + Chr(13) + "Files were not found or Network not found. " + Chr(13) + "Press YES to fix or change" + Chr(13) + "Press NO to exit", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.SystemModal, "Invalid Path or Network Path") = MsgBoxResult.Yes) Then
            End
        End If
        MsgBox("Network path has been set but not saved to the GarroNex Folder " + Chr(13) + CurDir() + Chr(13) + "PLEASE Check Company Setups.", MsgBoxStyle.Exclamation Or MsgBoxStyle.SystemModal)
        NetPath = ""

    End Sub

    Public Sub savenewComputerNum(ByRef h As Integer)


        'on open of the new main menu.frm the option of a new computer is allow here either by using F5 key
        'or forced open of the new computer form 870

        loadNoPath("Util.fil", 0, 1, 2, utln)


        Utilfile0.ComputerNum0 = (h).ToString + " "


        saveNoPath("Util.fil", 0, 1, 2, utln)


        computer = Trim(Utilfile0.ComputerNum0)


    End Sub

    Public Sub loadhelp(ByVal helpfile As String)


        Dim proc As Process

        'used to load help file at same directory as menu.exe in help directory
        'the file does a search on name
        Rub = CurDir() + "\help\" + helpfile
        On Error GoTo L0

        proc = New Process
        proc.StartInfo.FileName = Rub
        proc.StartInfo.WindowStyle = ProcessWindowStyle.Maximized


        proc.Start()

        proc.Dispose()

        Exit Sub

L0:
        On Error Resume Next
        MsgBox("HELP FILES COULD NOT LOAD " + Rub)

    End Sub
    Public Sub loadprogram(ByVal program As String, ByVal noDir As Integer, ByVal noMin As Integer)

        '*************** load Active files or program form  MelvoNia


        Dim proc As Process

        'the forms minimizes before loading Form2
        'used to load Active file of program
        '*************************** use on form2
        If Form1.ToolbarChange.Checked = True And noMin = 0 Then

            Form2.Show()
            Form1.Hide()
        End If

        If noDir = 0 Then
            Rub = CurDir() + "\" + program
        Else
            Rub = program
        End If

        On Error GoTo L0
        proc = New Process

        proc.StartInfo.FileName = Rub
        proc.StartInfo.WindowStyle = ProcessWindowStyle.Normal

        proc.Start()
        proc.Dispose()

        Exit Sub

L0:
        On Error Resume Next
        MsgBox("PROGRAM FILE COULD NOT LOAD " + Rub)
    End Sub
    Public Sub loadnetset(ByVal program As String, ByVal noDir As Integer, ByVal noMin As Integer)

        '*************** load Active files or program form  MelvoNia

        Dim proc As Process
        proc = New Process

        proc.StartInfo.FileName = program
        proc.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        Try
            proc.Start()
        Catch ex As Exception
            proc.Dispose()
            Exit Sub
        End Try

        proc.Dispose()

    End Sub

    Public Sub EmailCust()

        ' Emails to Garronex use registered information

        Dim rub3 As System.IO.FileInfo
        Dim Verify As String
        Dim emod As String
        Dim tempstring As String

        loadone("PinSetup" + computer + ".fil", 0, 1, 26, pinsetupln)
        loadone("AllSetup.fil", 0, 1, 6, SUln)
        loadNoPath("Util.fil", 0, 1, 2, utln)

        rub3 = New System.IO.FileInfo(LCase(Mid(Utilfile0.serialNum0, 1, 3)) + "syst.dll")
        If rub3.Exists = False Then
            PUP(Mid(Utilfile0.serialNum0, 1, 3), "1", 1)
        End If
        PUP(Mid(Utilfile0.serialNum0, 1, 3), Rub, 2)

        Verify = "99"
        If InStr(Utilfile0.serialNum0, "-") > 0 Then
            Verify = Trim(Utilfile0.serialNum0)
            'modification for computer to be replaced
            Verify = Trim(Mid(Verify + "  ", Verify.LastIndexOf("-") + 2, 2))
        End If

        If UCase(Trim(Utilfile0.serialNum0)) = "TRIAL" Then Verify = "00"

        If Val(d) < 101 Then Verify = Verify + "-D" + d

        If Mid(Utilfile0.serialNum0, 4, 1) = "N" Then
            emod = "N"
        Else
            emod = ""
        End If

        EmailForm.Host = Trim(pinSetup0.EmailSMTP0) + " "
        EmailForm.From = Trim(pinSetup0.EmailAdd0) + " "

        If Trim(pinSetup0.EmailAdd0) = "" Then EmailForm.From = Trim(HEAD0(6).textdata0)
        EmailForm.To = "info@vendor.example"

        EmailForm.Subject = "Mail From " + Trim(HEAD0(1).textdata0)
        ' save  setup details in message
        EmailForm.Message = "From" + Chr(13) + Chr(10) + Trim(HEAD0(1).textdata0) + Chr(13) + Chr(10) + Trim(HEAD0(2).textdata0) + Chr(13) + Chr(10) + Trim(HEAD0(3).textdata0) + Chr(13) + Chr(10) + Trim(HEAD0(4).textdata0) + Chr(13) + Chr(10) + Trim(HEAD0(5).textdata0) + Chr(13) + Chr(10) + Trim(HEAD0(6).textdata0) + Chr(13) + Chr(10) + Trim(HEAD0(7).textdata0) + Chr(13) + Chr(10) + Trim(HEAD0(8).textdata0)

        EmailForm.Message = message + Chr(13) + Chr(10) + "Serial No. = " + Utilfile0.serialNum0 + Chr(13) + Chr(10) + "Unlock Code = V" + ver + Mid(Utilfile0.serialNum0, 3, 1) + emod + "-" + Rub + "-" + Verify + Chr(13) + Chr(10) + EmailForm.Message

        Do
            EmailForm.HTMLMessage = " "

            If Val(pinSetup0.useOutlook0) = 0 Then

                Form1.WebPanel.Visible = False
                Form1.WebBut.Top = 3
                Form1.SendPanel.Visible = True
                Form1.SendLabel.Text = "Sending Mail, Please Wait....."

                EmailForm.ShowDialog()


                If EmailForm.DialogResult = DialogResult.Cancel Then
                    Form1.SendPanel.Visible = False
                    EmailForm.Attachments = Nothing
                    Exit Sub
                End If
                Application.DoEvents()
                '**********************************************************
                ' loading text for web page
                tempstring = ""

                Rub = Trim(EmailForm.MessageTxt.Text)

                For I = 1 To Len(Rub)

                    If Mid(Rub, I, 1) = Chr(13) Then tempstring = tempstring + " <BR> " Else tempstring = tempstring + Mid(Rub, I, 1)

                Next

                If Trim(EmailForm.HTMLMessage) = "" Then
                    ' eliminates additional web page program allowing use of VE.net enmail options
                    EmailForm.HTMLMessage = " </html>"
                End If

                ' send the message


                If EmailForm.SendSMTPEmail(Trim(pinSetup0.EmailSMTP0), "<html>" + tempstring + EmailForm.HTMLMessage, EmailForm.FromTxt.Text, EmailForm.ToTxt.Text, EmailForm.SubjectTxt.Text, EmailForm.Attachments) = EmailForm.EmailModError.None Then
                    Exit Do
                End If
                MsgBox("ERROR in sending mail please check " & Rub & " settings", MsgBoxStyle.Critical, "EMAIL ERROR")
            Else

                ' loading text for web page
                tempstring = ""

                Rub = Trim(EmailForm.Message)

                For I = 1 To Len(Rub)

                    If Mid(Rub, I, 1) = Chr(13) Then tempstring = tempstring + " <BR> " Else tempstring = tempstring + Mid(Rub, I, 1)

                Next

                EmailForm.SendOutlookEmail("<html>" + Trim(tempstring) + "<BR>", EmailForm.To, EmailForm.Subject, EmailForm.Attachments)
                Exit Do

            End If
        Loop

        Form1.SendPanel.Visible = False
        EmailForm.Attachments = Nothing
        Exit Sub

    End Sub

    '************************************************************************************************************
    '***************************** Print Text *******************************************************************
    '************************************************************************************************************
    Public Sub PrintText(ByRef PrintArgs As PrintPageEventArgs, ByRef rub As String, ByVal x As Integer, ByVal y As Integer, Optional ByVal leftalign As Boolean = True)

        Dim style As FontStyle

        On Error GoTo WL0

        If PFontBold Then
            style = FontStyle.Bold
        End If

        If PFontItalic Then
            style = FontStyle.Italic Or style
        End If

        If PFontUnderline Then
            style = FontStyle.Underline Or style
        End If

        If PFontSize = 0 Then
            PFontSize = 8 ' Defualt font size that always exist - 0 will crash
        End If

        Dim fnt As New Font(PFontName, PFontSize, style)
        Dim BBrush As Brush = New SolidBrush(PForeColor)

        If leftalign = True Then
            PrintArgs.Graphics.DrawString(rub, fnt, BBrush, x + alinex, y + aliney)
        Else
            If (TypeOf PrintArgs Is PrintPageEventArgs) Then
                PrintArgs.Graphics.DrawString(rub, fnt, BBrush, x + alinex - PrintArgs.Graphics.MeasureString(rub, fnt).Width, y + aliney)
            Else
                Dim temp As New System.Windows.Forms.Control
                PrintArgs.Graphics.DrawString(rub, fnt, BBrush, x + alinex - temp.CreateGraphics.MeasureString(rub, fnt).Width, y + aliney)
            End If
        End If

        Exit Sub
WL0:
        MsgBox("An error printing text happened, It may be a font is missing - " & PFontName)
        Resume Next
    End Sub

    Public Sub PrintPicture(ByRef PrintArgs As Object, ByRef picSource As System.Windows.Forms.PictureBox, ByVal pLeft As Integer, ByVal pTop As Integer, ByVal pWidth As Integer, ByVal pHeight As Integer)

        If picSource.Image Is Nothing = False Then
            PrintArgs.Graphics.DrawImage(picSource.Image, pLeft + alinex, pTop + aliney, pWidth, pHeight)
        End If
    End Sub

    Public Function RGB(ByVal redn As Integer, ByVal greenn As Integer, ByVal bluen As Integer) As System.Drawing.Color
        Return Color.FromArgb(CByte(redn), CByte(greenn), CByte(bluen))
    End Function

    Public Sub panborder(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs, ByVal redn As Integer, ByVal Greenn As Integer, ByVal Bluen As Integer)


        Dim pen As New Pen(RGB(redn, Greenn, Bluen))
        'This paints a integer box divide the height and width of control and you have your location for text etc

        Dim rec As Rectangle
        rec = sender.DisplayRectangle

        rec.Height = rec.Height - 1
        rec.Width = rec.Width - 1
        'used for most panels
        e.Graphics.DrawRectangle(pen, rec)


    End Sub

    Public Sub LoadPrinter()


        If PrinterSettings.InstalledPrinters.Count = 0 Then
            MsgBox("There are no Printers installed. The Program may not work properly without a Printer installed.", MsgBoxStyle.SystemModal, "No Printer installed")
        Else
            Dim Set1 As New PrinterSettings

            If Not (Set1.DefaultPageSettings.PaperSize.Kind = PaperKind.A4) Then
                MsgBox("Printer Paper Size is set to " & Set1.DefaultPageSettings.PaperSize.Kind.ToString & " and should be set to A4 size for GarroNex." & Chr(13) & _
                       " It is recommended that you fix this setting in the Windows Printer Settings before you continue.", MsgBoxStyle.SystemModal, "Paper Size set incorrectly")
            End If
        End If


    End Sub
End Module
