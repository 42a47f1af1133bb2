' Decodes the text frames that a connected controller sends over a serial link and copies their
' fields into this form's controls and fields. parseData cuts each frame between an "S" and an "E"
' out of receivedData. It then dispatches on the first payload character and on the exact payload
' length, so each letter and length pair is its own fixed-offset layout. Configuration layouts
' fill text boxes, checkboxes, combos, arrays and matching "old" fields, and count themselves in
' dataload. Most live layouts check a trailer against their field sum divided by eight before they
' touch anything. Some layouts read state that earlier ones left behind, such as connectedtype,
' forwardgears and frm2, so the order in which messages arrive changes what is shown.
Imports System.IO.Ports


Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Public, so other code in the program can read it. The 43-character A message stores a
    ''' fraction such as 1.25, built from a 3-digit hundredths field. The 65-character A message
    ''' stores only the major digit as a whole number such as 2.0. What the value means therefore
    ''' depends on which A layout arrived last.
    ''' </summary>
    Public connversion As Double
    ''' <summary>
    ''' Shared scratch value for every bit field and code field decoded below. It is an Integer, so
    ''' each Val result, which is a Double, is converted when it is assigned. Each field overwrites
    ''' it just before it is used, and it keeps its last value between messages, so nothing should
    ''' rely on what it holds when a message starts. Inside the fault-code loops, a local of the
    ''' same name hides it.
    ''' </summary>
    Dim mybyte As Integer
    ''' <summary>
    ''' Bit 0 of the 43-character A message's flag field, kept as a Boolean. The And result is 0 or
    ''' 1, and 1 converts to True. It mirrors what is written to CheckBoxRESET at the same time.
    ''' </summary>
    Dim resetMCUbit As Boolean
    ''' <summary>
    ''' parseData only reads this flag and never assigns it. While it is True, accepted live
    ''' messages skip usbConn, and the configuration-count checks in both A layouts skip tabload2.
    ''' </summary>
    Dim ConRefresh As Boolean
    ''' <summary>
    ''' Written only by the 65-character A message, from the payload starting at index 2.
    ''' </summary>
    Dim frm As Double
    ''' <summary>
    ''' Character code of the minor version letter, which the 65-character A message turns into text
    ''' with Chr. It is 0 until a 52-character U or M message sets it. Chr(0) is a null character,
    ''' so until then the version text ends in an invisible character.
    ''' </summary>
    Dim frm2 As Integer
    ''' <summary>
    ''' Each field ending in "old" keeps the number last received for the setting shown in its
    ''' matching box, separately from the box text. Only configuration messages write these fields,
    ''' and the 48-character G layout leaves them alone. The down-TPS, up-TPS and down-firm values
    ''' come from the G settings layouts at 11, 14 and 17.
    ''' </summary>
    Dim textboxpcsdowntpsold As Integer
    Dim textboxpcsuptpsold As Integer
    Dim textboxpcsdownfirmold As Integer
    ''' <summary>
    ''' Upshift pre-shift pressures come from the G settings layouts. The 1-to-2 value is at 20, and
    ''' the 2-to-3 through 5-to-6 values are at 36 to 47.
    ''' </summary>
    Dim textboxpcs12Preold As Integer
    ''' <summary>
    ''' Holds the bare frequency number. The three frequency boxes get "Hz" appended, so the
    ''' variable can hold 150 while a box shows "150Hz".
    ''' </summary>
    Dim textboxpcsfreqold As Integer
    Dim textboxpcsdutyold As Integer
    Dim textboxpcs23Preold As Integer
    Dim textboxpcs34Preold As Integer
    Dim textboxpcs45Preold As Integer
    Dim textboxpcs56Preold As Integer
    ''' <summary>
    ''' These four upshift TPS and temperature values are written only by the 66-character G layout.
    ''' The 54- and 48-character layouts leave them unchanged.
    ''' </summary>
    Dim TextBoxPcsTpsUpPreOld As Integer
    Dim TextBoxPcsTpsUpPostOld As Integer
    Dim TextBoxPcsTmpUpPreOld As Integer
    Dim TextBoxPcsTmpUpPostOld As Integer
    ''' <summary>
    ''' Filled by both B settings layouts: from index 50 in the 53-character layout and from 58 in
    ''' the 61-character layout.
    ''' </summary>
    Dim textboxupshiftdebounceold As Integer
    ''' <summary>
    ''' Per-gear lockup RPM values, filled only by the 61-character B layout at 9 to 38. The
    ''' 53-character layout stores one minimum and maximum range instead.
    ''' </summary>
    Dim lockup1rpmold As Integer
    Dim lockup2rpmold As Integer
    Dim lockup3rpmold As Integer
    Dim lockup4rpmold As Integer
    Dim lockup5rpmold As Integer
    Dim lockup6rpmold As Integer
    ''' <summary>
    ''' Raw output-function codes from the 52-character U or M message. They are kept even when no
    ''' combo entry names the code.
    ''' </summary>
    Dim DO1TypeOld As Integer
    Dim DO2TypeOld As Integer
    ''' <summary>
    ''' Raw button-function codes. Only 0 and 1 move a radio button, but every received value is
    ''' stored here.
    ''' </summary>
    Dim UpBtnFnOld As Integer
    Dim DnBtnFnOld As Integer
    ''' <summary>
    ''' Raw solenoid role codes for C and D from the U or M message. The same codes also decide
    ''' whether CheckLockup and CheckBoxSoft are enabled.
    ''' </summary>
    Dim SolCConfigOld As Integer
    Dim SolDConfigOld As Integer
    ''' <summary>
    ''' Pre-shift pressures for the five downshifts, filled by the 52-character O message from 4 to
    ''' 18.
    ''' </summary>
    Dim textboxpcs21Preold As Integer
    Dim textboxpcs32Preold As Integer
    Dim textboxpcs43Preold As Integer
    Dim textboxpcs54Preold As Integer
    Dim textboxpcs65Preold As Integer
    ''' <summary>
    ''' Ratchet values for gears 1 to 6 and the margin, also from the 52-character O message, at 19
    ''' to 39.
    ''' </summary>
    Dim textboxratchet1old As Integer
    Dim textboxratchet2old As Integer
    Dim textboxratchet3old As Integer
    Dim textboxratchet4old As Integer
    Dim textboxratchet5old As Integer
    Dim textboxratchet6old As Integer
    Dim textboxratchetmarginold As Integer
    ''' <summary>
    ''' Post-shift pressures for the five upshifts and five downshifts, filled by the 65-character Q
    ''' message from 23 to 52.
    ''' </summary>
    Dim textboxpcs12Postold As Integer
    Dim textboxpcs23Postold As Integer
    Dim textboxpcs34Postold As Integer
    Dim textboxpcs45Postold As Integer
    Dim textboxpcs56Postold As Integer
    Dim textboxpcs21Postold As Integer
    Dim textboxpcs32Postold As Integer
    Dim textboxpcs43Postold As Integer
    Dim textboxpcs54Postold As Integer
    Dim textboxpcs65Postold As Integer
    ''' <summary>
    ''' Downshift TPS and temperature values, the last four fields of the 65-character Q message at
    ''' 53 to 64.
    ''' </summary>
    Dim TextBoxPcsTpsDnPreOld As Integer
    Dim TextBoxPcsTpsDnPostOld As Integer
    Dim TextBoxPcsTmpDnPreOld As Integer
    Dim TextBoxPcsTmpDnPostOld As Integer
    ''' <summary>
    ''' Raw transmission code from the 68-character V message. It is stored even when no list entry
    ''' matches it.
    ''' </summary>
    Dim TransType As Integer
    ''' <summary>
    ''' Frequency-input assignments from the V message: 0 means none and 1 to 4 pick an input
    ''' number. Each code is stored even when the combo selection does not change.
    ''' </summary>
    Dim FnRpm As Integer
    Dim FnMph As Integer
    Dim FnInputRpm As Integer
    Dim FnOutputRpm As Integer
    ''' <summary>
    ''' Four smoothing values from the V message. They are stored as received and written to their
    ''' boxes unchanged.
    ''' </summary>
    Dim smoothing1 As Integer
    Dim smoothing2 As Integer
    Dim smoothing3 As Integer
    Dim smoothing4 As Integer
    ''' <summary>
    ''' Analog-input assignments from the V message for throttle, range, temperature and pressure: 0
    ''' means none and 1 to 4 pick an input number.
    ''' </summary>
    Dim FnTps As Integer
    Dim FnPrnd As Integer
    Dim FnTemp As Integer
    Dim FnPres As Integer
    ''' <summary>
    ''' Raw solenoid fields from the live C message. Any nonzero value also lights the matching LED.
    ''' Unlike overdrive, these are not reduced to 0 or 1, so a field of 255 stays 255.
    ''' </summary>
    Dim sola As Integer
    Dim solb As Integer
    Dim solc As Integer
    ''' <summary>
    ''' Ends as 0 or 1 after every live C message, because the raw field is stored first and then
    ''' reduced.
    ''' </summary>
    Dim overdrive As Integer
    ''' <summary>
    ''' Last gear and last engine RPM from a live C message, stored as received. They are set only
    ''' on a checksum match in the 59- and 62-character layouts, but always in the 51- and
    ''' 42-character ones.
    ''' </summary>
    Dim gear As Integer
    Dim rpm As Integer
    ''' <summary>
    ''' Adaptive percentage from the 59-, 62- and 51-character C layouts. The 42-character layout
    ''' has no adaptive field and leaves it unchanged.
    ''' </summary>
    Dim AdaptiveMode As Integer
    ''' <summary>
    ''' Solenoid D state from the D message, reduced to 0 or 1 after its raw value has set the LED.
    ''' </summary>
    Dim sold As Integer
    ''' <summary>
    ''' Throttle sensor reading converted to volts by the D message, from 0.0 to 5.0 with one
    ''' decimal.
    ''' </summary>
    Dim rawTPS As Double
    ''' <summary>
    ''' Analog inputs 1 to 4 converted to volts by the D message, from 0.00 to 5.00 with two
    ''' decimals.
    ''' </summary>
    Dim ai1 As Double
    Dim ai2 As Double
    Dim ai3 As Double
    Dim ai4 As Double
    ''' <summary>
    ''' Throttle calibration points in volts, on the same scale and rounding as rawTPS.
    ''' </summary>
    Dim TpsCal0 As Double
    Dim TpsCal100 As Double
    ''' <summary>
    ''' Single-digit ratchet value from index 35 of the D message.
    ''' </summary>
    Dim ratchet As Integer
    ''' <summary>
    ''' Digital inputs 1 to 8, each 0 or 1, taken from bits 0 to 7 of the D message's input field.
    ''' </summary>
    Dim di1 As Integer
    Dim di2 As Integer
    Dim di3 As Integer
    Dim di4 As Integer
    Dim di5 As Integer
    Dim di6 As Integer
    Dim di7 As Integer
    Dim di8 As Integer
    ''' <summary>
    ''' Fault count from the K message. It is capped at 9 just before the list loop, so it can end
    ''' lower than codes, which keeps the uncapped count.
    ''' </summary>
    Dim NumCodes As Integer
    ''' <summary>
    ''' The count last used to build RTBCodes. As an Integer it starts at 0, so a first K message
    ''' that reports zero codes leaves the list as it is, while any other count rebuilds it.
    ''' </summary>
    Dim codes As Integer
    ''' <summary>
    ''' Status flags from the K message, each reduced to 0 or 1 after the raw And result has set its
    ''' LED.
    ''' </summary>
    Dim tcustate As Integer
    Dim mapstate As Integer
    Dim autostate As Integer
    Dim brakestate As Integer
    Dim limpstate As Integer
    ''' <summary>
    ''' Output states from the K message. do1 is bit 0 taken directly, so it is already 0 or 1. do2
    ''' is bit 1, whose raw And result is 2 until it is reduced.
    ''' </summary>
    Dim do1 As Integer
    Dim do2 As Integer
    ''' <summary>
    ''' Set from bit 5 of the K message's second status field. The nonzero And result converts to
    ''' True and enables the adaptive boxes and labels.
    ''' </summary>
    Dim adaptive As Boolean
    ''' <summary>
    ''' Bit 0 of the K message's lockup field, so always 0 or 1.
    ''' </summary>
    Dim lockup As Integer
    ''' <summary>
    ''' Transmission ratio in hundredths from the 60-character K message. The 59-character K layout
    ''' has no such field and leaves it unchanged.
    ''' </summary>
    Dim TransRatio As Integer
    ''' <summary>
    ''' Converter slip in hundredths of a percent, from the same 60-character K layout only.
    ''' </summary>
    Dim ConvSlip As Integer
    ''' <summary>
    ''' Frequency inputs in tenths of a hertz from the N message. Each is multiplied by 4 when its
    ''' matching HighFreq flag is True. parseData only reads the HighFreq flags and never sets them.
    ''' </summary>
    Dim freq1 As Double
    Dim HighFreq1 As Boolean
    Dim freq2 As Double
    Dim HighFreq2 As Boolean
    Dim freq3 As Double
    Dim HighFreq3 As Boolean
    Dim freq4 As Double
    Dim HighFreq4 As Boolean
    ''' <summary>
    ''' Solenoid and DO1 currents in milliamps from the N message. CInt raises InvalidCastException
    ''' for non-numeric text, and the handler at the end of parseData catches it.
    ''' </summary>
    Dim CurrentA As Integer
    Dim CurrentB As Integer
    Dim currentC As Integer
    Dim currentD As Integer
    Dim currentE As Integer
    Dim currentF As Integer
    Dim currentDO1 As Integer
    ''' <summary>
    ''' Battery voltage from the R message, in volts rounded to two decimals.
    ''' </summary>
    Dim Batt As Double
    ''' <summary>
    ''' Accelerometer readings from the R message. The plain fields hold the raw value clamped to 0
    ''' to 1000. The fields ending in G hold the same reading rescaled around 300.
    ''' </summary>
    Dim xaxis As Double
    Dim XaxisG As Double
    Dim yaxis As Double
    Dim YaxisG As Double
    Dim zaxis As Double
    Dim ZaxisG As Double
    ''' <summary>
    ''' Shaft speeds from the R message, stored as received before the progress bars clamp them.
    ''' </summary>
    Dim InputRPM As Integer
    Dim OutputRPM As Integer
    ''' <summary>
    ''' Vehicle speed from the P message, converted from MPH by 1.609 and rounded to one decimal.
    ''' </summary>
    Dim KPH As Double
    ''' <summary>
    ''' The 4-digit shift duration from the T diagnostics message.
    ''' </summary>
    Dim shiftdur As Integer
    ''' <summary>
    ''' Raw fields for solenoids E, F and G from the 33-character 6 message, stored unreduced.
    ''' </summary>
    Dim sole As Integer
    Dim solf As Integer
    Dim solg As Integer

    ''' <summary>
    ''' Drains every complete frame from receivedData and applies each one to the form. A frame is
    ''' "S", then a payload, then "E". The first payload character picks the message type and the
    ''' payload length picks the layout, so one letter can carry several unrelated layouts. The loop
    ''' ends only when no complete frame is left, and any partial frame stays in receivedData for
    ''' the next call. Controls are set throughout, so this has to run on the thread that created
    ''' the form; SerialPort raises DataReceived on a worker thread. The declared result is Object.
    ''' </summary>
    Function parseData()
        ' 1-based positions of the first "S" and first "E" in receivedData. Both are found again
        ' on every pass of the loop, because each consumed frame shifts the positions.
        Dim StartP As Integer
        Dim EndP As Integer
        ' Frame length from "S" to "E", both markers included. The payload is two characters
        ' shorter.
        Dim DataSize As Integer
        ' Payload of the frame being handled, without its markers. The catch blocks log it, so it
        ' still holds the payload that failed when they run.
        Dim processingdata As String

        ' Set only when no complete frame remains. Every pass either consumes a frame, trims a
        ' stray tail or sets this flag.
        Dim exitflag As Boolean

        ' Cleared before the loop so that at least one frame search always runs.
        exitflag = False
        ' Each pass handles at most one frame. Handling every waiting frame in one call means a
        ' burst of messages is applied in arrival order before control returns.
        While exitflag = False

            ' Positions are 1-based (IndexOf plus one) to suit Mid below, so 0 means the marker is
            ' absent. Only the first "S" and the first "E" are found, so the payload must not
            ' contain "E". None of the type letters handled below is "E" or "S".
            StartP = (receivedData.IndexOf("S") + 1)
            EndP = (receivedData.IndexOf("E") + 1)

            ' An "E" ahead of the first "S" ends a frame whose start was lost. Everything through
            ' that "E" is dropped and both markers are looked up again. Only one such tail goes
            ' per pass. If another stray "E" still comes before the "S", DataSize below is not
            ' positive and nothing is consumed, and the next pass trims again.
            If EndP < StartP Then
                ' Mid is 1-based, so starting at EndP + 1 keeps everything after the "E". Example:
                ' "12ExxSA1E" has EndP 3 and leaves "xxSA1E".
                receivedData = Mid(receivedData, EndP + 1)
                ' Both positions are recomputed because the trim shifted every index. Reusing the
                ' old values would cut the wrong span.
                StartP = (receivedData.IndexOf("S") + 1)
                EndP = (receivedData.IndexOf("E") + 1)
            End If


            ' A missing marker means there is no complete frame yet. The buffer is left as it is
            ' so the rest of the frame can be appended before the next call. A lone "E" with no
            ' "S" also stops here and stays in the buffer until an "S" follows it; the check above
            ' then trims it.
            If (StartP = 0) Or (EndP = 0) Then
                ' Ending here leaves receivedData holding only the unfinished frame, plus any text
                ' before its "S". That leading text goes later, when the frame completes and Mid
                ' keeps only what follows its "E".
                exitflag = True

            Else

                ' DataSize counts both markers. Example: "xxSA12E" gives StartP 3, EndP 7 and
                ' DataSize 5. The Mid below then takes 3 characters from position 4, which is
                ' "A12".
                DataSize = EndP - StartP + 1

                If DataSize > 0 Then

                    ' Strips both markers. Every offset used below is a 0-based index into this
                    ' payload, and index 0 holds the message type.
                    processingdata = Mid(receivedData, StartP + 1, DataSize - 2)

                    ' Echoes every payload before any length or checksum test, including payloads
                    ' that are later ignored.
                    If CheckBoxData.Checked = True Then ReceivedRTB.AppendText("DATA = " & processingdata & vbNewLine)

                    ' The frame is consumed before it is parsed. A payload that throws below is
                    ' therefore dropped, not retried, and the loop still moves on to the next
                    ' frame.
                    receivedData = Mid(receivedData, EndP + 1)

                    ' OverflowException and InvalidCastException are handled here. Fields assigned
                    ' before the exception was raised stay applied, so a message can update the
                    ' form partly.
                    Try
                        ' Cleared for every framed message before its type, length or checksum is
                        ' checked. A payload that is later ignored still clears it.
                        ConnectedTimer = 0

                        ' version check

                        If processingdata.Chars(0) = "A" Then
                            ' The version message has two layouts told apart only by length. 43
                            ' characters carry a 3-digit version and the serial; 65 carry a
                            ' single-digit major version plus general settings. Any other length
                            ' is ignored.
                            If processingdata.Length = 43 Then
                                ' Only "1" to "8" change connectedtype. Any other character keeps
                                ' the value from earlier messages.
                                If processingdata.Chars(1) = "1" Then connectedtype = 1
                                If processingdata.Chars(1) = "2" Then connectedtype = 2
                                If processingdata.Chars(1) = "3" Then connectedtype = 3
                                If processingdata.Chars(1) = "4" Then connectedtype = 4
                                If processingdata.Chars(1) = "5" Then connectedtype = 5
                                If processingdata.Chars(1) = "6" Then connectedtype = 6
                                If processingdata.Chars(1) = "7" Then connectedtype = 7
                                If processingdata.Chars(1) = "8" Then connectedtype = 8

                                ' Three digits in hundredths: "125" gives 1.25, shown with two
                                ' decimals by the "n" format.
                                connversion = Val(processingdata.Substring(2, 3)) / 100.0
                                ' The "n" format follows the current culture, so under a culture
                                ' that uses a comma for decimals 1.25 shows as "1,25".
                                ConnVer.Text = "SMART Device Firmware Version = " & connversion.ToString("n")
                                ' Zero means no serial is stored, so the label keeps its previous
                                ' text. The two-digit prefix depends on the connectedtype set just
                                ' above, and Val drops leading zeros: type 1 with "00123" shows
                                ' "41123C". Unlike Val, CDbl raises an exception when the field is
                                ' not numeric.
                                If CDbl(processingdata.Substring(6, 5)) <> 0 Then
                                    ' Only the branch that matches connectedtype writes the label,
                                    ' and each branch repeats the same Val call. A connectedtype
                                    ' outside 1 to 8 leaves the label unchanged even when the
                                    ' serial is nonzero.
                                    If connectedtype = 1 Then LabelSerialNumber.Text = "41" & Val(processingdata.Substring(6, 5)) & "C"
                                    If connectedtype = 2 Then LabelSerialNumber.Text = "50" & Val(processingdata.Substring(6, 5)) & "C"
                                    If connectedtype = 3 Then LabelSerialNumber.Text = "31" & Val(processingdata.Substring(6, 5)) & "C"
                                    If connectedtype = 4 Then LabelSerialNumber.Text = "55" & Val(processingdata.Substring(6, 5)) & "C"
                                    If connectedtype = 5 Then LabelSerialNumber.Text = "60" & Val(processingdata.Substring(6, 5)) & "C"
                                    If connectedtype = 6 Then LabelSerialNumber.Text = "65" & Val(processingdata.Substring(6, 5)) & "C"
                                    If connectedtype = 7 Then LabelSerialNumber.Text = "70" & Val(processingdata.Substring(6, 5)) & "C"
                                    If connectedtype = 8 Then LabelSerialNumber.Text = "75" & Val(processingdata.Substring(6, 5)) & "C"
                                End If

                                ' Only bit 0 of this 3-digit field is used.
                                mybyte = Val(processingdata.Substring(11, 3))

                                ' This layout reads nothing after index 13, so characters 14 to 42
                                ' have no effect on the form. Index 5 is also skipped.
                                resetMCUbit = mybyte And 1
                                If resetMCUbit = True Then
                                    CheckBoxRESET.Checked = True
                                Else
                                    CheckBoxRESET.Checked = False
                                End If

                                ' dataload counts accepted configuration messages of every kind.
                                ' The live-data messages C, D, K, N, R, P, T and 6 never add to
                                ' it.
                                dataload = dataload + 1
                                ' Flag index 0 belongs to the 43-character A layout. The
                                ' 65-character A layout sets no DataLoaded flag at all.
                                DataLoaded(0) = True

                                ' Once more than 80 configuration messages have been counted,
                                ' every further version message reloads the configuration.
                                ' tabload2 runs only while ConRefresh is False and FirstTime is
                                ' True.
                                If dataload > 80 AndAlso DataLoaded(0) = True Then
                                    If ConRefresh = False And FirstTime = True Then tabload2()
                                    ' parseData sets UpdateDisplay here and in the 65-character
                                    ' layout but never reads or clears it.
                                    UpdateDisplay = True
                                    ConfigLoad()
                                End If

                            End If

                            ' The 65-character layout accepts connectedtype "1" to "6" only.
                            If processingdata.Length = 65 Then
                                ' A payload cannot be both 43 and 65 characters long, so at most
                                ' one of the two A blocks runs for any message.
                                If processingdata.Chars(1) = "1" Then connectedtype = 1
                                If processingdata.Chars(1) = "2" Then connectedtype = 2
                                If processingdata.Chars(1) = "3" Then connectedtype = 3
                                If processingdata.Chars(1) = "4" Then connectedtype = 4
                                If processingdata.Chars(1) = "5" Then connectedtype = 5
                                If processingdata.Chars(1) = "6" Then connectedtype = 6
                                ' Val reads from index 2 up to the first character that cannot
                                ' continue a number.
                                frm = Val(processingdata.Substring(2))


                                ' Only the major version digit is taken, from index 2. A non-digit
                                ' there leaves connversion unchanged.
                                If processingdata.Chars(2) = "0" Then connversion = 0.0
                                If processingdata.Chars(2) = "1" Then connversion = 1.0
                                If processingdata.Chars(2) = "2" Then connversion = 2.0
                                If processingdata.Chars(2) = "3" Then connversion = 3.0
                                If processingdata.Chars(2) = "4" Then connversion = 4.0
                                If processingdata.Chars(2) = "5" Then connversion = 5.0
                                If processingdata.Chars(2) = "6" Then connversion = 6.0
                                If processingdata.Chars(2) = "7" Then connversion = 7.0
                                If processingdata.Chars(2) = "8" Then connversion = 8.0
                                If processingdata.Chars(2) = "9" Then connversion = 9.0

                                ' The minor part is the character whose code is frm2. frm2 comes
                                ' from a U or M settings message, so this text is complete only if
                                ' one of those arrived before this message. Example: connversion 2
                                ' and frm2 98 give "2.b".
                                ConnVer.Text = "SMART Device Firmware Version = " & connversion & "." & Chr(frm2)

                                ' The variable ending in "old" keeps the value as received,
                                ' separately from the box text. Each pair below follows the same
                                ' pattern.
                                TextBox15old = Val(processingdata.Substring(4, 1))
                                ' The box receives Val's Double converted to text, so a digit "7"
                                ' shows as "7", and a non-digit character shows as "0" because Val
                                ' returns 0 for it.
                                TextBox15.Text = Val(processingdata.Substring(4, 1))

                                TextBox11old = Val(processingdata.Substring(5, 1))
                                TextBox11.Text = Val(processingdata.Substring(5, 1))

                                ' Any nonzero digit turns the option on.
                                If Val(processingdata.Substring(6, 1)) = 0.0 Then
                                    CheckBoxAudio.Checked = False
                                Else
                                    CheckBoxAudio.Checked = True
                                End If
                                If Val(processingdata.Substring(7, 1)) = 0.0 Then
                                    CheckBoxEnableDnShiftPro.Checked = False
                                Else
                                    CheckBoxEnableDnShiftPro.Checked = True
                                End If

                                ' The only 4-digit field in this layout, at index 8.
                                TextBoxDnShiftRPMold = Val(processingdata.Substring(8, 4))
                                ' Val drops leading zeros, so a field of "0850" shows as "850" in
                                ' the box and is stored as 850.
                                TextBoxDnShiftRPM.Text = Val(processingdata.Substring(8, 4))

                                ' Bits 0 to 5 each feed one checkbox. A nonzero And result
                                ' converts to True.
                                mybyte = Val(processingdata.Substring(12, 3))

                                ' The six flags go to CheckBox44, 6, 5, 4, 3 and 2 in that order,
                                ' from bit 0 upward. Example: 040 is 32 plus 8, so only CheckBox4
                                ' and CheckBox2 end up checked.
                                CheckBox44.Checked = mybyte And 1
                                CheckBox6.Checked = mybyte And 2
                                CheckBox5.Checked = mybyte And 4
                                CheckBox4.Checked = mybyte And 8
                                CheckBox3.Checked = mybyte And 16
                                CheckBox2.Checked = mybyte And 32

                                ' Shift points are 5-digit fields at 15, 20, 25, 30 and 35. Each
                                ' box shows the numeric value, so leading zeros disappear.
                                RPM1to2 = Val(processingdata.Substring(15, 5))
                                ' Each shift point is kept both as a number and as box text. Each
                                ' pair reads the same substring twice, so a change to an offset
                                ' has to be made in both calls.
                                TextBoxRpm1to2.Text = Val(processingdata.Substring(15, 5))

                                RPM2to3 = Val(processingdata.Substring(20, 5))
                                TextBoxRpm2to3.Text = Val(processingdata.Substring(20, 5))

                                RPM3to4 = Val(processingdata.Substring(25, 5))
                                TextBoxRpm3to4.Text = Val(processingdata.Substring(25, 5))

                                RPM4to5 = Val(processingdata.Substring(30, 5))
                                TextBoxRpm4to5.Text = Val(processingdata.Substring(30, 5))

                                RPM5to6 = Val(processingdata.Substring(35, 5))
                                TextBoxRpm5to6.Text = Val(processingdata.Substring(35, 5))


                                ' Six 3-digit bit fields follow, one per gear from 1st to 6th, at
                                ' 40, 43, 46, 49, 52 and 55. Each uses bits 0 to 3 only.
                                mybyte = Val(processingdata.Substring(40, 3))
                                ' In each gear's field, bits 2 and 3 go to the C and D checkboxes
                                ' named for that gear, and bits 0 and 1 go to two numbered
                                ' checkboxes. Example: 012 is 8 plus 4, so only the C and D boxes
                                ' are checked.
                                CheckBox15.Checked = mybyte And 1
                                CheckBox18.Checked = mybyte And 2
                                CheckBox1stC.Checked = mybyte And 4
                                CheckBox1stD.Checked = mybyte And 8

                                mybyte = Val(processingdata.Substring(43, 3))
                                CheckBox16.Checked = mybyte And 1
                                CheckBox14.Checked = mybyte And 2
                                CheckBox2ndC.Checked = mybyte And 4
                                CheckBox2ndD.Checked = mybyte And 8

                                mybyte = Val(processingdata.Substring(46, 3))
                                CheckBox23.Checked = mybyte And 1
                                CheckBox22.Checked = mybyte And 2
                                CheckBox3rdC.Checked = mybyte And 4
                                CheckBox3rdD.Checked = mybyte And 8

                                mybyte = Val(processingdata.Substring(49, 3))
                                CheckBox27.Checked = mybyte And 1
                                CheckBox26.Checked = mybyte And 2
                                CheckBox4thC.Checked = mybyte And 4
                                CheckBox4thD.Checked = mybyte And 8

                                mybyte = Val(processingdata.Substring(52, 3))
                                CheckBox31.Checked = mybyte And 1
                                CheckBox30.Checked = mybyte And 2
                                CheckBox5thC.Checked = mybyte And 4
                                CheckBox5thD.Checked = mybyte And 8

                                mybyte = Val(processingdata.Substring(55, 3))
                                CheckBox43.Checked = mybyte And 1
                                CheckBox42.Checked = mybyte And 2
                                CheckBox6thC.Checked = mybyte And 4
                                CheckBox6thD.Checked = mybyte And 8

                                ' A single digit at 58. Index 59 is not read.
                                textboxpprold = Val(processingdata.Substring(58, 1))
                                ' Because the field is one character, the pulses-per-revolution
                                ' value is limited to 0 to 9 in this layout.
                                TextBoxPPR.Text = Val(processingdata.Substring(58, 1))

                                ' forwardgears is also kept outside the text box because the
                                ' 61-character B message reads it to decide which per-gear lockup
                                ' boxes to show. That message has to arrive after this one for the
                                ' boxes to appear.
                                textboxforwardgearsold = Val(processingdata.Substring(60, 1))
                                TextBoxForwardGears.Text = Val(processingdata.Substring(60, 1))
                                forwardgears = Val(processingdata.Substring(60, 1))

                                textboxentrygearold = Val(processingdata.Substring(61, 1))
                                ' The entry gear is also a single digit at 61, right after the
                                ' forward-gear count at 60.
                                TextBoxEntryGear.Text = Val(processingdata.Substring(61, 1))


                                ' protocol is stored without being mapped to any label.
                                mybyte = Val(processingdata.Substring(62, 3))
                                protocol = mybyte


                                ' dataload is increased before the threshold test, so the message
                                ' that brings it to 81 is the first to trigger the reload.
                                dataload = dataload + 1

                                ' Unlike the 43-character layout, this one does not check
                                ' DataLoaded(0) and calls tabload2 whatever FirstTime is. It also
                                ' refreshes the combo boxes.
                                If dataload > 80 Then
                                    If ConRefresh = False Then tabload2()
                                    ' RefreshComboBox is called only from this layout, after
                                    ' tabload2 when tabload2 runs.
                                    RefreshComboBox()
                                    UpdateDisplay = True

                                    ' ConfigLoad runs last in both A layouts, after every field of
                                    ' the message has been written.
                                    ConfigLoad()
                                End If
                            End If


                        End If


                        ' download data G data

                        If processingdata.Chars(0) = "G" Then
                            ' Table layout: 96 characters hold thirty 3-digit values at indexes 1,
                            ' 4, … 88, and characters 91 to 95 are not read. The same letters with
                            ' other lengths carry settings further down, so the length is what
                            ' tells a table from a settings message.
                            If processingdata.Length = 96 Then
                                ' index runs from 0 to 29, so pointer runs from 1 to 88 and the
                                ' last value takes characters 88 to 90. Example: index 2 gives
                                ' pointer 7.
                                For index As Integer = 0 To 29
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 100 receives the G table. Each letter writes its own
                                    ' McuData row, so a repeated message overwrites the same 30
                                    ' cells.
                                    McuData(100, index) = Val(processingdata.Substring(pointer, 3))
                                Next

                                ' Every accepted table adds one to dataload, the same counter the
                                ' A messages test against 80.
                                dataload = dataload + 1
                                ' Many table messages share DataLoaded(2). It shows that at least
                                ' one of them arrived, not that all of them did.
                                DataLoaded(2) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "B" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 29
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 101 is filled from the B table. The 53- and 61-character
                                    ' B layouts further down carry settings, not table data.
                                    McuData(101, index) = Val(processingdata.Substring(pointer, 3))

                                Next

                                dataload = dataload + 1
                                DataLoaded(2) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "L" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 29
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 102 is filled from the L table. The 66-character L
                                    ' layout further down carries the window settings instead.
                                    McuData(102, index) = Val(processingdata.Substring(pointer, 3))
                                Next

                                dataload = dataload + 1
                                DataLoaded(2) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "F" Then
                            ' 66-character tables hold twenty 3-digit values at indexes 1, 4, …
                            ' 58. Characters 61 to 65 are not read.
                            If processingdata.Length = 66 Then
                                For index As Integer = 0 To 19
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 92 gets 20 cells from this message. Cells beyond index
                                    ' 19 of that row are not touched here.
                                    McuData(92, index) = Val(processingdata.Substring(pointer, 3))
                                Next

                                dataload = dataload + 1
                                ' F is the only message that sets DataLoaded(1).
                                DataLoaded(1) = True
                            End If
                        End If

                        If processingdata.Chars(0) = "H" Then
                            If processingdata.Length = 66 Then
                                For index As Integer = 0 To 19
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' H uses the same 20-value layout as F, but it shares
                                    ' DataLoaded(2) instead of setting DataLoaded(1).
                                    McuData(93, index) = Val(processingdata.Substring(pointer, 3))

                                Next

                                dataload = dataload + 1
                                DataLoaded(2) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "I" Then
                            If processingdata.Length = 66 Then
                                For index As Integer = 0 To 19
                                    Dim pointer As Integer = (index * 3) + 1
                                    ShiftMapS_MPH(index) = Val(processingdata.Substring(pointer, 3))
                                    ' Each value is multiplied by 1.609 and not rounded: 40 gives
                                    ' 64.36.
                                    ShiftMapS_KPH(index) = Val(processingdata.Substring(pointer, 3)) * 1.609

                                    ' McuData keeps the value as received, before the unit
                                    ' conversion above.
                                    McuData(94, index) = Val(processingdata.Substring(pointer, 3))


                                Next
                                dataload = dataload + 1
                                DataLoaded(3) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "J" Then
                            If processingdata.Length = 66 Then
                                For index As Integer = 0 To 19
                                    Dim pointer As Integer = (index * 3) + 1
                                    ShiftMapSD_MPH(index) = Val(processingdata.Substring(pointer, 3))
                                    ShiftMapSD_KPH(index) = Val(processingdata.Substring(pointer, 3)) * 1.609

                                    McuData(95, index) = Val(processingdata.Substring(pointer, 3))


                                Next
                                dataload = dataload + 1
                                ' J is the only message that sets DataLoaded(4).
                                DataLoaded(4) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "U" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 29
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 103 is filled from the U table. U's 52-character
                                    ' settings layout is handled further down.
                                    McuData(103, index) = Val(processingdata.Substring(pointer, 3))
                                Next

                                dataload = dataload + 1
                                DataLoaded(2) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "O" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 29
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 104 is filled from the O table. O's 52-character layout
                                    ' further down carries pressures and ratchet settings.
                                    McuData(104, index) = Val(processingdata.Substring(pointer, 3))
                                Next

                                dataload = dataload + 1
                                DataLoaded(2) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "Q" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 29
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 105 is filled from the Q table. Q's 65-character layout
                                    ' further down carries solenoid and pressure settings.
                                    McuData(105, index) = Val(processingdata.Substring(pointer, 3))
                                Next

                                dataload = dataload + 1
                                DataLoaded(2) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "V" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 29
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 106 is filled from the V table. V's 68-character layout
                                    ' further down carries the transmission and input assignments.
                                    McuData(106, index) = Val(processingdata.Substring(pointer, 3))
                                Next

                                dataload = dataload + 1
                                DataLoaded(2) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "W" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 29
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 96 is filled from the W table.
                                    McuData(96, index) = Val(processingdata.Substring(pointer, 3))
                                Next

                                dataload = dataload + 1
                                ' W, X, Y and Z each set their own flag, 12 to 15, unlike the
                                ' tables that share DataLoaded(2).
                                DataLoaded(12) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "X" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 29
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 97 is filled from the X table.
                                    McuData(97, index) = Val(processingdata.Substring(pointer, 3))
                                Next

                                dataload = dataload + 1
                                DataLoaded(13) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "Y" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 29
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 98 is filled from the Y table.
                                    McuData(98, index) = Val(processingdata.Substring(pointer, 3))
                                Next

                                dataload = dataload + 1
                                DataLoaded(14) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "Z" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 29
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 99 is filled from the Z table.
                                    McuData(99, index) = Val(processingdata.Substring(pointer, 3))
                                Next

                                dataload = dataload + 1
                                DataLoaded(15) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "1" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 29
                                    Dim pointer As Integer = (index * 3) + 1
                                    ' Row 107 is filled from table message 1. The 87-character 1
                                    ' layout further down carries duty tables instead.
                                    McuData(107, index) = Val(processingdata.Substring(pointer, 3))
                                Next

                                dataload = dataload + 1
                                DataLoaded(2) = True

                            End If
                        End If

                        ' These four tables use eighteen 5-digit values at 1, 6, … 86 in place of
                        ' 3-digit ones, still inside a 96-character message.
                        If processingdata.Chars(0) = "2" Then
                            If processingdata.Length = 96 Then
                                ' index runs from 0 to 17, so pointer runs from 1 to 86 and the
                                ' last value takes characters 86 to 90. Example: index 3 gives
                                ' pointer 16.
                                For index As Integer = 0 To 17
                                    Dim pointer As Integer = (index * 5) + 1


                                    ' Row 108 gets only 18 cells from this message.
                                    McuData(108, index) = Val(processingdata.Substring(pointer, 5))

                                Next

                                dataload = dataload + 1
                                DataLoaded(2) = True

                            End If
                        End If


                        If processingdata.Chars(0) = "3" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 17
                                    Dim pointer As Integer = (index * 5) + 1


                                    ' Row 109 is filled here. The 70-character 3 layout further
                                    ' down carries function codes instead.
                                    McuData(109, index) = Val(processingdata.Substring(pointer, 5))


                                Next

                                dataload = dataload + 1
                                DataLoaded(2) = True

                            End If
                        End If


                        If processingdata.Chars(0) = "4" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 17
                                    Dim pointer As Integer = (index * 5) + 1


                                    ' Row 110 is filled from message 4.
                                    McuData(110, index) = Val(processingdata.Substring(pointer, 5))

                                Next
                                dataload = dataload + 1
                                DataLoaded(2) = True
                            End If
                        End If

                        If processingdata.Chars(0) = "5" Then
                            If processingdata.Length = 96 Then
                                For index As Integer = 0 To 17
                                    Dim pointer As Integer = (index * 5) + 1


                                    ' Row 111 is filled from message 5.
                                    McuData(111, index) = Val(processingdata.Substring(pointer, 5))


                                Next
                                dataload = dataload + 1
                                DataLoaded(2) = True

                            End If
                        End If


                        ' Settings layouts for G: 66 characters is the full set, 54 ends after
                        ' AdaptiveMax, and 48 ends after the 5-to-6 pressure. Only the 66 layout
                        ' sets DataLoaded(5).
                        If processingdata.Chars(0) = "G" Then

                            If processingdata.Length = 66 Then
                                ' A one-character flag converted to Boolean: "0" gives False and
                                ' any other digit True.
                                CheckBoxOdShifter.Checked = Val(processingdata.Substring(1, 1))
                                ' Each 3-digit field goes through Val, so "045" gives 45 in both
                                ' the variable and the box.
                                textboxodtpsold = Val(processingdata.Substring(2, 3))
                                TextBoxOdTps.Text = Val(processingdata.Substring(2, 3))

                                textboxodtpsdurold = Val(processingdata.Substring(5, 3))
                                TextBoxOdTpsDur.Text = Val(processingdata.Substring(5, 3))

                                mybyte = Val(processingdata.Substring(8, 3))
                                ' Example: a field of 009 is 8 plus 1, so CheckBoxSoft and
                                ' CheckBoxPCSprnd are checked and CheckBox32 and both
                                ' soft-downshift boxes are cleared.
                                CheckBoxSoft.Checked = mybyte And 1

                                ' Bit 1 drives two checkboxes that show the same setting.
                                CheckBoxSoftDownShift.Checked = mybyte And 2
                                CheckBoxSoftDownShift2.Checked = mybyte And 2


                                CheckBox32.Checked = mybyte And 4
                                CheckBoxPCSprnd.Checked = mybyte And 8

                                ' The down-TPS value fills two boxes from one field.
                                textboxpcsdowntpsold = Val(processingdata.Substring(11, 3))
                                TextBoxPcsDownTps.Text = Val(processingdata.Substring(11, 3))
                                TextBoxPcsDownTps2.Text = Val(processingdata.Substring(11, 3))

                                textboxpcsuptpsold = Val(processingdata.Substring(14, 3))
                                TextBoxPcsUpTps.Text = Val(processingdata.Substring(14, 3))

                                textboxpcsdownfirmold = Val(processingdata.Substring(17, 3))
                                TextBoxPcsDownFirm.Text = Val(processingdata.Substring(17, 3))

                                textboxpcs12Preold = Val(processingdata.Substring(20, 3))
                                TextBoxPcs12Pre.Text = Val(processingdata.Substring(20, 3))

                                ' The variable and the boxes end up different: for example 150 in
                                ' the variable and "150Hz" in each box.
                                textboxpcsfreqold = Val(processingdata.Substring(23, 3))
                                ' The frequency boxes get an "Hz" suffix, so they hold text rather
                                ' than a bare number.
                                TextBoxPcsFreq.Text = Val(processingdata.Substring(23, 3)) & "Hz"
                                TextBox64.Text = Val(processingdata.Substring(23, 3)) & "Hz"
                                TextBox68.Text = Val(processingdata.Substring(23, 3)) & "Hz"

                                textboxpcsdutyold = Val(processingdata.Substring(26, 3))
                                TextBoxPcsDuty.Text = Val(processingdata.Substring(26, 3))

                                ' The only 4-digit field in this layout.
                                textboxppmold = Val(processingdata.Substring(29, 4))
                                TextBoxPPM.Text = Val(processingdata.Substring(29, 4))

                                ' Only bits 0, 1 and 7 of this field are used.
                                mybyte = Val(processingdata.Substring(33, 3))

                                CheckBox36.Checked = mybyte And 1
                                ' Example: 130 is 128 plus 2, so ledtcu is shown, CheckBoxLimp is
                                ' checked and CheckBox36 is cleared.
                                ledtcu.Visible = mybyte And 2
                                CheckBoxLimp.Checked = mybyte And 128

                                textboxpcs23Preold = Val(processingdata.Substring(36, 3))
                                TextBoxPcs23Pre.Text = Val(processingdata.Substring(36, 3))

                                textboxpcs34Preold = Val(processingdata.Substring(39, 3))
                                TextBoxPcs34Pre.Text = Val(processingdata.Substring(39, 3))

                                textboxpcs45Preold = Val(processingdata.Substring(42, 3))
                                TextBoxPcs45Pre.Text = Val(processingdata.Substring(42, 3))

                                textboxpcs56Preold = Val(processingdata.Substring(45, 3))
                                TextBoxPcs56Pre.Text = Val(processingdata.Substring(45, 3))

                                adaptiveminold = Val(processingdata.Substring(48, 3))
                                ' The adaptive limits at 48 and 51 are the last fields this layout
                                ' shares with the 54-character layout.
                                AdaptiveMin.Text = Val(processingdata.Substring(48, 3))

                                adaptivemaxold = Val(processingdata.Substring(51, 3))
                                AdaptiveMax.Text = Val(processingdata.Substring(51, 3))

                                TextBoxPcsTpsUpPreOld = Val(processingdata.Substring(54, 3))
                                TextBoxPcsTpsUpPre.Text = Val(processingdata.Substring(54, 3))

                                TextBoxPcsTpsUpPostOld = Val(processingdata.Substring(57, 3))
                                TextBoxPcsTpsUpPost.Text = Val(processingdata.Substring(57, 3))

                                TextBoxPcsTmpUpPreOld = Val(processingdata.Substring(60, 3))
                                TextBoxPcsTmpUpPre.Text = Val(processingdata.Substring(60, 3))

                                TextBoxPcsTmpUpPostOld = Val(processingdata.Substring(63, 3))
                                TextBoxPcsTmpUpPost.Text = Val(processingdata.Substring(63, 3))

                                dataload = dataload + 1
                                ' This is the only place that sets DataLoaded(5).
                                DataLoaded(5) = True

                            End If

                            ' Same offsets as the 66 layout up to index 53, without the four TPS
                            ' and temperature values. It does not set DataLoaded(5).
                            If processingdata.Length = 54 Then
                                ' The statements below repeat the 66-character layout line for
                                ' line. An offset change in one layout has to be copied to the
                                ' other, and up to index 47 to the 48-character layout as well.
                                CheckBoxOdShifter.Checked = Val(processingdata.Substring(1, 1))
                                textboxodtpsold = Val(processingdata.Substring(2, 3))
                                TextBoxOdTps.Text = Val(processingdata.Substring(2, 3))

                                textboxodtpsdurold = Val(processingdata.Substring(5, 3))
                                TextBoxOdTpsDur.Text = Val(processingdata.Substring(5, 3))

                                mybyte = Val(processingdata.Substring(8, 3))
                                CheckBoxSoft.Checked = mybyte And 1

                                CheckBoxSoftDownShift.Checked = mybyte And 2
                                CheckBoxSoftDownShift2.Checked = mybyte And 2

                                CheckBox32.Checked = mybyte And 4
                                CheckBoxPCSprnd.Checked = mybyte And 8

                                textboxpcsdowntpsold = Val(processingdata.Substring(11, 3))
                                TextBoxPcsDownTps.Text = Val(processingdata.Substring(11, 3))
                                TextBoxPcsDownTps2.Text = Val(processingdata.Substring(11, 3))


                                textboxpcsuptpsold = Val(processingdata.Substring(14, 3))
                                TextBoxPcsUpTps.Text = Val(processingdata.Substring(14, 3))

                                textboxpcsdownfirmold = Val(processingdata.Substring(17, 3))
                                TextBoxPcsDownFirm.Text = Val(processingdata.Substring(17, 3))

                                textboxpcs12Preold = Val(processingdata.Substring(20, 3))
                                TextBoxPcs12Pre.Text = Val(processingdata.Substring(20, 3))

                                textboxpcsfreqold = Val(processingdata.Substring(23, 3))
                                TextBoxPcsFreq.Text = Val(processingdata.Substring(23, 3)) & "Hz"
                                TextBox64.Text = Val(processingdata.Substring(23, 3)) & "Hz"
                                TextBox68.Text = Val(processingdata.Substring(23, 3)) & "Hz"

                                textboxpcsdutyold = Val(processingdata.Substring(26, 3))
                                TextBoxPcsDuty.Text = Val(processingdata.Substring(26, 3))

                                textboxppmold = Val(processingdata.Substring(29, 4))
                                TextBoxPPM.Text = Val(processingdata.Substring(29, 4))

                                mybyte = Val(processingdata.Substring(33, 3))

                                CheckBox36.Checked = mybyte And 1
                                ledtcu.Visible = mybyte And 2
                                CheckBoxLimp.Checked = mybyte And 128

                                textboxpcs23Preold = Val(processingdata.Substring(36, 3))
                                TextBoxPcs23Pre.Text = Val(processingdata.Substring(36, 3))

                                textboxpcs34Preold = Val(processingdata.Substring(39, 3))
                                TextBoxPcs34Pre.Text = Val(processingdata.Substring(39, 3))

                                textboxpcs45Preold = Val(processingdata.Substring(42, 3))
                                TextBoxPcs45Pre.Text = Val(processingdata.Substring(42, 3))

                                textboxpcs56Preold = Val(processingdata.Substring(45, 3))
                                TextBoxPcs56Pre.Text = Val(processingdata.Substring(45, 3))

                                adaptiveminold = Val(processingdata.Substring(48, 3))
                                AdaptiveMin.Text = Val(processingdata.Substring(48, 3))

                                adaptivemaxold = Val(processingdata.Substring(51, 3))
                                AdaptiveMax.Text = Val(processingdata.Substring(51, 3))


                                ' This layout still counts toward dataload even though it sets no
                                ' DataLoaded flag.
                                dataload = dataload + 1
                            End If

                            ' Shortest layout. It fills only the boxes and leaves the variables
                            ' ending in "old" untouched. It writes the frequency without "Hz" and
                            ' skips the second copies of the soft downshift and down-TPS settings.
                            If processingdata.Length = 48 Then
                                CheckBoxOdShifter.Checked = Val(processingdata.Substring(1, 1))

                                TextBoxOdTps.Text = Val(processingdata.Substring(2, 3))

                                TextBoxOdTpsDur.Text = Val(processingdata.Substring(5, 3))


                                mybyte = Val(processingdata.Substring(8, 3))
                                CheckBoxSoft.Checked = mybyte And 1

                                CheckBoxSoftDownShift.Checked = mybyte And 2
                                CheckBox32.Checked = mybyte And 4
                                CheckBoxPCSprnd.Checked = mybyte And 8

                                TextBoxPcsDownTps.Text = Val(processingdata.Substring(11, 3))

                                TextBoxPcsUpTps.Text = Val(processingdata.Substring(14, 3))

                                TextBoxPcsDownFirm.Text = Val(processingdata.Substring(17, 3))

                                TextBoxPcs12Pre.Text = Val(processingdata.Substring(20, 3))

                                TextBoxPcsFreq.Text = Val(processingdata.Substring(23, 3))

                                TextBoxPcsDuty.Text = Val(processingdata.Substring(26, 3))

                                TextBoxPPM.Text = Val(processingdata.Substring(29, 4))

                                mybyte = Val(processingdata.Substring(33, 3))

                                CheckBox36.Checked = mybyte And 1
                                ledtcu.Visible = mybyte And 2
                                CheckBoxLimp.Checked = mybyte And 128

                                TextBoxPcs23Pre.Text = Val(processingdata.Substring(36, 3))

                                TextBoxPcs34Pre.Text = Val(processingdata.Substring(39, 3))

                                TextBoxPcs45Pre.Text = Val(processingdata.Substring(42, 3))

                                TextBoxPcs56Pre.Text = Val(processingdata.Substring(45, 3))


                                ' Counted like the other layouts, even though this one sets no
                                ' flag and no variable.
                                dataload = dataload + 1
                            End If


                        End If

                        If processingdata.Chars(0) = "B" Then
                            ' Two lockup layouts share this letter. 53 characters hold one RPM,
                            ' speed and TPS range; 61 characters hold one RPM per gear.
                            If processingdata.Length = 53 Then

                                ' Serial prefixes exist only for connectedtype 1 to 5 in this
                                ' layout. Other types leave the label as it was.
                                If CDbl(processingdata.Substring(1, 5)) <> 0 Then
                                    If connectedtype = 1 Then LabelSerialNumber.Text = "41" & Val(processingdata.Substring(1, 5)) & "C"
                                    If connectedtype = 2 Then LabelSerialNumber.Text = "50" & Val(processingdata.Substring(1, 5)) & "C"
                                    If connectedtype = 3 Then LabelSerialNumber.Text = "31" & Val(processingdata.Substring(1, 5)) & "C"
                                    If connectedtype = 4 Then LabelSerialNumber.Text = "55" & Val(processingdata.Substring(1, 5)) & "C"
                                    If connectedtype = 5 Then LabelSerialNumber.Text = "60" & Val(processingdata.Substring(1, 5)) & "C"
                                End If


                                ' Bit 0 is the overall lockup switch; bits 1 to 6 select gears 1
                                ' to 6.
                                mybyte = Val(processingdata.Substring(6, 3))

                                ' Example: 005 is 4 plus 1, so CheckLockup and CheckLockup2 are
                                ' checked and the other gear boxes are cleared.
                                CheckLockup.Checked = mybyte And 1
                                CheckLockup1.Checked = mybyte And 2
                                CheckLockup2.Checked = mybyte And 4
                                CheckLockup3.Checked = mybyte And 8
                                CheckLockup4.Checked = mybyte And 16
                                CheckLockup5.Checked = mybyte And 32
                                CheckLockup6.Checked = mybyte And 64

                                lockupminrpmold = Val(processingdata.Substring(9, 5))
                                ' The minimum and maximum RPM limits are 5-digit fields. The speed
                                ' and TPS limits that follow are 3-digit fields.
                                LockMinRPM.Text = Val(processingdata.Substring(9, 5))

                                lockupmaxrpmold = Val(processingdata.Substring(14, 5))
                                LockMaxRPM.Text = Val(processingdata.Substring(14, 5))

                                lockupminmphold = Val(processingdata.Substring(19, 3))
                                LockMinMPH.Text = Val(processingdata.Substring(19, 3))

                                lockupmaxmphold = Val(processingdata.Substring(22, 3))
                                LockMaxMPH.Text = Val(processingdata.Substring(22, 3))

                                lockupmintpsold = Val(processingdata.Substring(25, 3))
                                LockMinTPS.Text = Val(processingdata.Substring(25, 3))

                                lockupmaxtpsold = Val(processingdata.Substring(28, 3))
                                LockMaxTPS.Text = Val(processingdata.Substring(28, 3))

                                ' One-character flag: "0" unchecks, any other digit checks.
                                CheckLockupBrake.Checked = Val(processingdata.Substring(31, 1))

                                lockupdebounceold = Val(processingdata.Substring(32, 3))
                                LockupDebounce.Text = Val(processingdata.Substring(32, 3))

                                ' Codes 0 to 8 name the input function. Any other code leaves the
                                ' combo text unchanged but is still stored in di1type. The same
                                ' mapping repeats for inputs 2 to 5.
                                mybyte = Val(processingdata.Substring(35, 3))
                                If mybyte = 0 Then ComboBoxDI1.Text = "None"
                                If mybyte = 1 Then ComboBoxDI1.Text = "Up Button"
                                If mybyte = 2 Then ComboBoxDI1.Text = "Down Button"
                                If mybyte = 3 Then ComboBoxDI1.Text = "Brake Switch"
                                If mybyte = 4 Then ComboBoxDI1.Text = "Stallup Switch"
                                If mybyte = 5 Then ComboBoxDI1.Text = "Overdrive Off"
                                If mybyte = 6 Then ComboBoxDI1.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDI1.Text = "Sport / Economy"
                                If mybyte = 8 Then ComboBoxDI1.Text = "Reverse Switch"
                                di1type = mybyte


                                mybyte = Val(processingdata.Substring(38, 3))
                                If mybyte = 0 Then ComboBoxDI2.Text = "None"
                                If mybyte = 1 Then ComboBoxDI2.Text = "Up Button"
                                If mybyte = 2 Then ComboBoxDI2.Text = "Down Button"
                                If mybyte = 3 Then ComboBoxDI2.Text = "Brake Switch"
                                If mybyte = 4 Then ComboBoxDI2.Text = "Stallup Switch"
                                If mybyte = 5 Then ComboBoxDI2.Text = "Overdrive Off"
                                If mybyte = 6 Then ComboBoxDI2.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDI2.Text = "Sport / Economy"
                                If mybyte = 8 Then ComboBoxDI2.Text = "Reverse Switch"
                                di2type = mybyte


                                mybyte = Val(processingdata.Substring(41, 3))
                                If mybyte = 0 Then ComboBoxDI3.Text = "None"
                                If mybyte = 1 Then ComboBoxDI3.Text = "Up Button"
                                If mybyte = 2 Then ComboBoxDI3.Text = "Down Button"
                                If mybyte = 3 Then ComboBoxDI3.Text = "Brake Switch"
                                If mybyte = 4 Then ComboBoxDI3.Text = "Stallup Switch"
                                If mybyte = 5 Then ComboBoxDI3.Text = "Overdrive Off"
                                If mybyte = 6 Then ComboBoxDI3.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDI3.Text = "Sport / Economy"
                                If mybyte = 8 Then ComboBoxDI3.Text = "Reverse Switch"
                                di3type = mybyte

                                mybyte = Val(processingdata.Substring(44, 3))
                                If mybyte = 0 Then ComboBoxDI4.Text = "None"
                                If mybyte = 1 Then ComboBoxDI4.Text = "Up Button"
                                If mybyte = 2 Then ComboBoxDI4.Text = "Down Button"
                                If mybyte = 3 Then ComboBoxDI4.Text = "Brake Switch"
                                If mybyte = 4 Then ComboBoxDI4.Text = "Stallup Switch"
                                If mybyte = 5 Then ComboBoxDI4.Text = "Overdrive Off"
                                If mybyte = 6 Then ComboBoxDI4.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDI4.Text = "Sport / Economy"
                                If mybyte = 8 Then ComboBoxDI4.Text = "Reverse Switch"
                                di4type = mybyte

                                mybyte = Val(processingdata.Substring(47, 3))
                                If mybyte = 0 Then ComboBoxDI5.Text = "None"
                                If mybyte = 1 Then ComboBoxDI5.Text = "Up Button"
                                If mybyte = 2 Then ComboBoxDI5.Text = "Down Button"
                                If mybyte = 3 Then ComboBoxDI5.Text = "Brake Switch"
                                If mybyte = 4 Then ComboBoxDI5.Text = "Stallup Switch"
                                If mybyte = 5 Then ComboBoxDI5.Text = "Overdrive Off"
                                If mybyte = 6 Then ComboBoxDI5.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDI5.Text = "Sport / Economy"
                                If mybyte = 8 Then ComboBoxDI5.Text = "Reverse Switch"
                                di5type = mybyte

                                textboxupshiftdebounceold = Val(processingdata.Substring(50, 3))
                                ' The upshift debounce value is the last field, at 50 to 52, which
                                ' accounts for the 53-character length.
                                TextBoxUpShiftDebounce.Text = Val(processingdata.Substring(50, 3))

                                dataload = dataload + 1
                                ' This is the only place that sets DataLoaded(6).
                                DataLoaded(6) = True
                            End If


                            ' This layout uses the "41" prefix whatever connectedtype is, and it
                            ' does not set DataLoaded(6).
                            If processingdata.Length = 61 Then
                                ' A non-numeric serial raises InvalidCastException here as well,
                                ' before any lockup box is touched.
                                If CDbl(processingdata.Substring(1, 5)) <> 0 Then
                                    LabelSerialNumber.Text = "41" & Val(processingdata.Substring(1, 5)) & "C"
                                End If


                                mybyte = Val(processingdata.Substring(6, 3))

                                CheckLockup.Checked = mybyte And 1
                                CheckLockup1.Checked = mybyte And 2
                                CheckLockup2.Checked = mybyte And 4
                                CheckLockup3.Checked = mybyte And 8
                                CheckLockup4.Checked = mybyte And 16
                                CheckLockup5.Checked = mybyte And 32
                                CheckLockup6.Checked = mybyte And 64

                                ' The single RPM box is hidden and the per-gear boxes are shown in
                                ' its place. This block only ever makes them visible and never
                                ' hides them again.
                                LockupBoxRPM.Visible = False


                                lockup1rpmold = Val(processingdata.Substring(9, 5))
                                Lockup1RPM.Text = Val(processingdata.Substring(9, 5))
                                LabelLock1.Visible = True
                                ' This layout always shows the boxes for gears 1 to 3, whatever
                                ' forwardgears holds.
                                Lockup1RPM.Visible = True

                                lockup2rpmold = Val(processingdata.Substring(14, 5))
                                Lockup2RPM.Text = Val(processingdata.Substring(14, 5))
                                LabelLock2.Visible = True
                                Lockup2RPM.Visible = True

                                lockup3rpmold = Val(processingdata.Substring(19, 5))
                                Lockup3RPM.Text = Val(processingdata.Substring(19, 5))
                                LabelLock3.Visible = True
                                Lockup3RPM.Visible = True

                                lockup4rpmold = Val(processingdata.Substring(24, 5))
                                Lockup4RPM.Text = Val(processingdata.Substring(24, 5))
                                ' Boxes for gears 4 to 6 are shown only when forwardgears, from
                                ' the 65-character A message, is large enough. With 4 forward
                                ' gears, boxes 5 and 6 keep whatever visibility they had.
                                If forwardgears > 3 Then
                                    LabelLock4.Visible = True
                                    Lockup4RPM.Visible = True
                                End If

                                lockup5rpmold = Val(processingdata.Substring(29, 5))
                                Lockup5RPM.Text = Val(processingdata.Substring(29, 5))
                                ' Example: with forwardgears at 5, the boxes for gears 4 and 5 are
                                ' shown and the box for gear 6 keeps its previous visibility.
                                If forwardgears > 4 Then
                                    LabelLock5.Visible = True
                                    Lockup5RPM.Visible = True
                                End If

                                lockup6rpmold = Val(processingdata.Substring(34, 5))
                                Lockup6RPM.Text = Val(processingdata.Substring(34, 5))
                                If forwardgears > 5 Then
                                    LabelLock6.Visible = True
                                    Lockup6RPM.Visible = True
                                End If

                                ' The brake flag is at 39 here, not at 31 as in the 53-character
                                ' layout, because the six per-gear RPM fields take the place of
                                ' the range fields.
                                CheckLockupBrake.Checked = Val(processingdata.Substring(39, 1))

                                lockupdebounceold = Val(processingdata.Substring(40, 3))
                                LockupDebounce.Text = Val(processingdata.Substring(40, 3))

                                mybyte = Val(processingdata.Substring(43, 3))
                                ' The five input combos use the same 0 to 8 mapping as the
                                ' 53-character layout, moved 8 characters later.
                                If mybyte = 0 Then ComboBoxDI1.Text = "None"
                                If mybyte = 1 Then ComboBoxDI1.Text = "Up Button"
                                If mybyte = 2 Then ComboBoxDI1.Text = "Down Button"
                                If mybyte = 3 Then ComboBoxDI1.Text = "Brake Switch"
                                If mybyte = 4 Then ComboBoxDI1.Text = "Stallup Switch"
                                If mybyte = 5 Then ComboBoxDI1.Text = "Overdrive Off"
                                If mybyte = 6 Then ComboBoxDI1.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDI1.Text = "Sport / Economy"
                                If mybyte = 8 Then ComboBoxDI1.Text = "Reverse Switch"
                                di1type = mybyte

                                mybyte = Val(processingdata.Substring(46, 3))
                                If mybyte = 0 Then ComboBoxDI2.Text = "None"
                                If mybyte = 1 Then ComboBoxDI2.Text = "Up Button"
                                If mybyte = 2 Then ComboBoxDI2.Text = "Down Button"
                                If mybyte = 3 Then ComboBoxDI2.Text = "Brake Switch"
                                If mybyte = 4 Then ComboBoxDI2.Text = "Stallup Switch"
                                If mybyte = 5 Then ComboBoxDI2.Text = "Overdrive Off"
                                If mybyte = 6 Then ComboBoxDI2.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDI2.Text = "Sport / Economy"
                                If mybyte = 8 Then ComboBoxDI2.Text = "Reverse Switch"
                                di2type = mybyte

                                mybyte = Val(processingdata.Substring(49, 3))
                                If mybyte = 0 Then ComboBoxDI3.Text = "None"
                                If mybyte = 1 Then ComboBoxDI3.Text = "Up Button"
                                If mybyte = 2 Then ComboBoxDI3.Text = "Down Button"
                                If mybyte = 3 Then ComboBoxDI3.Text = "Brake Switch"
                                If mybyte = 4 Then ComboBoxDI3.Text = "Stallup Switch"
                                If mybyte = 5 Then ComboBoxDI3.Text = "Overdrive Off"
                                If mybyte = 6 Then ComboBoxDI3.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDI3.Text = "Sport / Economy"
                                If mybyte = 8 Then ComboBoxDI3.Text = "Reverse Switch"
                                di3type = mybyte

                                mybyte = Val(processingdata.Substring(52, 3))
                                If mybyte = 0 Then ComboBoxDI4.Text = "None"
                                If mybyte = 1 Then ComboBoxDI4.Text = "Up Button"
                                If mybyte = 2 Then ComboBoxDI4.Text = "Down Button"
                                If mybyte = 3 Then ComboBoxDI4.Text = "Brake Switch"
                                If mybyte = 4 Then ComboBoxDI4.Text = "Stallup Switch"
                                If mybyte = 5 Then ComboBoxDI4.Text = "Overdrive Off"
                                If mybyte = 6 Then ComboBoxDI4.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDI4.Text = "Sport / Economy"
                                If mybyte = 8 Then ComboBoxDI4.Text = "Reverse Switch"
                                di4type = mybyte

                                mybyte = Val(processingdata.Substring(55, 3))
                                If mybyte = 0 Then ComboBoxDI5.Text = "None"
                                If mybyte = 1 Then ComboBoxDI5.Text = "Up Button"
                                If mybyte = 2 Then ComboBoxDI5.Text = "Down Button"
                                If mybyte = 3 Then ComboBoxDI5.Text = "Brake Switch"
                                If mybyte = 4 Then ComboBoxDI5.Text = "Stallup Switch"
                                If mybyte = 5 Then ComboBoxDI5.Text = "Overdrive Off"
                                If mybyte = 6 Then ComboBoxDI5.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDI5.Text = "Sport / Economy"
                                If mybyte = 8 Then ComboBoxDI5.Text = "Reverse Switch"
                                di5type = mybyte

                                textboxupshiftdebounceold = Val(processingdata.Substring(58, 3))
                                TextBoxUpShiftDebounce.Text = Val(processingdata.Substring(58, 3))

                                ' Counted in dataload without a DataLoaded flag.
                                dataload = dataload + 1
                            End If


                        End If


                        If processingdata.Chars(0) = "L" Then
                            If processingdata.Length = 66 Then


                                ' Bit 0 enables window 1 and bits 1 to 6 select gears 1 to 6. The
                                ' field at 35 does the same for window 2.
                                mybyte = Val(processingdata.Substring(1, 3))

                                CheckBoxWin1Enable.Checked = mybyte And 1
                                CheckBoxWin1first.Checked = mybyte And 2
                                CheckBoxWin1second.Checked = mybyte And 4
                                CheckBoxWin1third.Checked = mybyte And 8
                                CheckBoxWin1fourth.Checked = mybyte And 16
                                CheckBoxWin1fifth.Checked = mybyte And 32
                                CheckBoxWin1Sixth.Checked = mybyte And 64

                                ' Window RPM limits are 5-digit fields. The speed, TPS and AI2
                                ' limits that follow are 3-digit fields.
                                win1minrpmold = Val(processingdata.Substring(4, 5))
                                Win1MinRPM.Text = Val(processingdata.Substring(4, 5))

                                win1maxrpmold = Val(processingdata.Substring(9, 5))
                                Win1MaxRPM.Text = Val(processingdata.Substring(9, 5))

                                win1minmphold = Val(processingdata.Substring(14, 3))
                                Win1MinMPH.Text = Val(processingdata.Substring(14, 3))

                                win1maxmphold = Val(processingdata.Substring(17, 3))
                                Win1MaxMPH.Text = Val(processingdata.Substring(17, 3))

                                win1mintpsold = Val(processingdata.Substring(20, 3))
                                Win1MinTPS.Text = Val(processingdata.Substring(20, 3))

                                win1maxtpsold = Val(processingdata.Substring(23, 3))
                                Win1MaxTPS.Text = Val(processingdata.Substring(23, 3))

                                win1minai2old = Val(processingdata.Substring(26, 3))
                                Win1MinAI2.Text = Val(processingdata.Substring(26, 3))

                                win1maxai2old = Val(processingdata.Substring(29, 3))
                                Win1MaxAI2.Text = Val(processingdata.Substring(29, 3))

                                ' Bits 0 to 3 carry the brake condition for the minimum and
                                ' maximum of window 1, then window 2.
                                mybyte = Val(processingdata.Substring(32, 3))

                                ' Each brake flag is stored as 0 or 1 and then copied to its box
                                ' as text, so the boxes show "0" or "1". Example: 006 is 4 plus 2,
                                ' so win1maxbrakeold and win2minbrakeold become 1.
                                If mybyte And 1 Then win1minbrakeold = 1 Else win1minbrakeold = 0
                                If mybyte And 2 Then win1maxbrakeold = 1 Else win1maxbrakeold = 0
                                If mybyte And 4 Then win2minbrakeold = 1 Else win2minbrakeold = 0
                                If mybyte And 8 Then win2maxbrakeold = 1 Else win2maxbrakeold = 0

                                Win1MinBrake.Text = win1minbrakeold
                                Win1MaxBrake.Text = win1maxbrakeold
                                Win2MinBrake.Text = win2minbrakeold
                                Win2MaxBrake.Text = win2maxbrakeold


                                mybyte = Val(processingdata.Substring(35, 3))

                                CheckBoxWin2Enable.Checked = mybyte And 1
                                CheckBoxWin2first.Checked = mybyte And 2
                                CheckBoxWin2second.Checked = mybyte And 4
                                CheckBoxWin2third.Checked = mybyte And 8
                                CheckBoxWin2Fourth.Checked = mybyte And 16
                                CheckBoxWin2fifth.Checked = mybyte And 32
                                CheckBoxWin2sixth.Checked = mybyte And 64

                                win2minrpmold = Val(processingdata.Substring(38, 5))
                                Win2MinRPM.Text = Val(processingdata.Substring(38, 5))

                                win2maxrpmold = Val(processingdata.Substring(43, 5))
                                Win2MaxRPM.Text = Val(processingdata.Substring(43, 5))

                                win2minmphold = Val(processingdata.Substring(48, 3))
                                Win2MinMPH.Text = Val(processingdata.Substring(48, 3))

                                win2maxmphold = Val(processingdata.Substring(51, 3))
                                Win2MaxMPH.Text = Val(processingdata.Substring(51, 3))

                                win2mintpsold = Val(processingdata.Substring(54, 3))
                                Win2MinTPS.Text = Val(processingdata.Substring(54, 3))

                                win2maxtpsold = Val(processingdata.Substring(57, 3))
                                Win2MaxTPS.Text = Val(processingdata.Substring(57, 3))

                                win2minai2old = Val(processingdata.Substring(60, 3))
                                Win2MinAI2.Text = Val(processingdata.Substring(60, 3))

                                win2maxai2old = Val(processingdata.Substring(63, 3))
                                Win2MaxAI2.Text = Val(processingdata.Substring(63, 3))

                                dataload = dataload + 1
                                ' L's 66-character layout is the only one that sets DataLoaded(7).
                                DataLoaded(7) = True

                            End If
                        End If


                        If processingdata.Chars(0) = "U" Then
                            ' U and M use this layout at the same offsets. Only U sets
                            ' DataLoaded(8).
                            If processingdata.Length = 52 Then

                                DO1TypeOld = Val(processingdata.Substring(1, 3))
                                mybyte = Val(processingdata.Substring(1, 3))
                                ' Codes 0 to 7 name the output function. Any other code leaves the
                                ' combo text unchanged but is still stored in do1type.
                                If mybyte = 1 Then ComboBoxDO1.Text = "Overdrive Off"
                                If mybyte = 2 Then ComboBoxDO1.Text = "Torque Reduction"
                                If mybyte = 3 Then ComboBoxDO1.Text = "Windowed #1"
                                If mybyte = 4 Then ComboBoxDO1.Text = "Windowed #2"
                                If mybyte = 5 Then ComboBoxDO1.Text = "Economy / Sport"
                                If mybyte = 6 Then ComboBoxDO1.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDO1.Text = "Stallup Mode"
                                ' The test for 0 comes after the tests for 1 to 7. Each If checks
                                ' a different value, so the order does not change the result.
                                If mybyte = 0 Then ComboBoxDO1.Text = "None"
                                DO1TypeOld = mybyte
                                do1type = mybyte


                                DO2TypeOld = Val(processingdata.Substring(4, 3))
                                mybyte = Val(processingdata.Substring(4, 3))
                                If mybyte = 1 Then ComboBoxDO2.Text = "Overdrive Off"
                                If mybyte = 2 Then ComboBoxDO2.Text = "Torque Reduction"
                                If mybyte = 3 Then ComboBoxDO2.Text = "Windowed #1"
                                If mybyte = 4 Then ComboBoxDO2.Text = "Windowed #2"
                                If mybyte = 5 Then ComboBoxDO2.Text = "Economy / Sport"
                                If mybyte = 6 Then ComboBoxDO2.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDO2.Text = "Stallup Mode"
                                If mybyte = 0 Then ComboBoxDO2.Text = "None"
                                DO2TypeOld = mybyte
                                do2type = mybyte

                                ' frm2 feeds the minor version shown by the 65-character A
                                ' message. It only appears there if this message arrives first.
                                frm2 = Val(processingdata.Substring(7, 3))

                                UpBtnFnOld = Val(processingdata.Substring(10, 3))
                                mybyte = Val(processingdata.Substring(10, 3))
                                ' Only 0 and 1 select a radio button. Other values leave the
                                ' current choice in place.
                                If mybyte = 0 Then RadioButton85.Checked = True
                                If mybyte = 1 Then RadioButton86.Checked = True

                                DnBtnFnOld = Val(processingdata.Substring(13, 3))
                                mybyte = Val(processingdata.Substring(13, 3))
                                If mybyte = 0 Then RadioButton88.Checked = True
                                If mybyte = 1 Then RadioButton87.Checked = True

                                ' Bits 0 to 3 of the reverse-gear field; the field at 19 uses bits
                                ' 0 to 4.
                                mybyte = Val(processingdata.Substring(16, 3))
                                ' Example: 013 is 8 plus 4 plus 1, so CheckBox61, CheckBoxRevC and
                                ' CheckBoxRevD are checked and CheckBox60 is cleared.
                                CheckBox61.Checked = mybyte And 1
                                CheckBox60.Checked = mybyte And 2
                                CheckBoxRevC.Checked = mybyte And 4
                                CheckBoxRevD.Checked = mybyte And 8

                                mybyte = Val(processingdata.Substring(19, 3))
                                CheckBox56.Checked = mybyte And 1
                                CheckBox55.Checked = mybyte And 2
                                CheckBox50.Checked = mybyte And 4
                                CheckBox49.Checked = mybyte And 8
                                ' Bit 4 has weight 16, so a field of 016 checks only CheckBox57.
                                CheckBox57.Checked = mybyte And 16

                                SolCConfigOld = Val(processingdata.Substring(22, 3))

                                mybyte = Val(processingdata.Substring(22, 3))
                                ' Codes 0 to 3 name the solenoid role. SolCConfig keeps the raw
                                ' code even when no name matches.
                                SolCConfig = mybyte
                                If mybyte = 0 Then ComboBoxSolCConfig.Text = "None"
                                If mybyte = 1 Then ComboBoxSolCConfig.Text = "Shift Solenoid"
                                If mybyte = 2 Then ComboBoxSolCConfig.Text = "Lockup Solenoid"
                                If mybyte = 3 Then ComboBoxSolCConfig.Text = "PCS Solenoid"
                                ' CheckLockup is enabled only when solenoid C is configured as the
                                ' lockup solenoid, code 2.
                                If SolCConfig = 2 Then CheckLockup.Enabled = True Else CheckLockup.Enabled = False

                                SolDConfigOld = Val(processingdata.Substring(25, 3))

                                mybyte = Val(processingdata.Substring(25, 3))
                                SolDConfig = mybyte
                                If mybyte = 0 Then ComboBoxSolDConfig.Text = "None"
                                If mybyte = 1 Then ComboBoxSolDConfig.Text = "Shift Solenoid"
                                If mybyte = 2 Then ComboBoxSolDConfig.Text = "Lockup Solenoid"
                                If mybyte = 3 Then ComboBoxSolDConfig.Text = "PCS Solenoid"
                                ' CheckBoxSoft is enabled only when solenoid D is configured as
                                ' the pressure control solenoid, code 3.
                                If SolDConfig = 3 Then CheckBoxSoft.Enabled = True Else CheckBoxSoft.Enabled = False

                                ' Stall RPM limits are 5-digit fields; the speed and TPS limits
                                ' after them are 3-digit.
                                stallminrpmold = Val(processingdata.Substring(28, 5))
                                ' The stall fields take 28 to 49, which leaves 50 and 51 for the
                                ' 2-character flag field at the end of the 52-character payload.
                                StallMinRpm.Text = Val(processingdata.Substring(28, 5))

                                stallmaxrpmold = Val(processingdata.Substring(33, 5))
                                StallMaxRpm.Text = Val(processingdata.Substring(33, 5))

                                stallminmphold = Val(processingdata.Substring(38, 3))
                                StallMinMph.Text = Val(processingdata.Substring(38, 3))

                                stallmaxmphold = Val(processingdata.Substring(41, 3))
                                StallMaxMph.Text = Val(processingdata.Substring(41, 3))

                                stallmintpsold = Val(processingdata.Substring(44, 3))
                                StallMinTps.Text = Val(processingdata.Substring(44, 3))

                                stallmaxtpsold = Val(processingdata.Substring(47, 3))
                                StallMaxTps.Text = Val(processingdata.Substring(47, 3))

                                ' This flag field is 2 characters long, unlike the 3-character bit
                                ' fields elsewhere. Bits 0 to 3 are used.
                                mybyte = Val(processingdata.Substring(50, 2))
                                ' Example: 05 is 4 plus 1, so CheckBoxStallEnable and
                                ' CheckBoxStallInput are checked and the brake and 2ND boxes are
                                ' cleared.
                                CheckBoxStallEnable.Checked = mybyte And 1
                                CheckBoxStallBrake.Checked = mybyte And 2
                                CheckBoxStallInput.Checked = mybyte And 4
                                CheckBoxStall2ND.Checked = mybyte And 8

                                dataload = dataload + 1
                                DataLoaded(8) = True

                            End If
                        End If


                        ' Same layout as U but does not set DataLoaded.
                        If processingdata.Chars(0) = "M" Then
                            ' The U and M blocks share every offset and every control, so a change
                            ' to one has to be copied to the other.
                            If processingdata.Length = 52 Then

                                DO1TypeOld = Val(processingdata.Substring(1, 3))
                                mybyte = Val(processingdata.Substring(1, 3))
                                If mybyte = 1 Then ComboBoxDO1.Text = "Overdrive Off"
                                If mybyte = 2 Then ComboBoxDO1.Text = "Torque Reduction"
                                If mybyte = 3 Then ComboBoxDO1.Text = "Windowed #1"
                                If mybyte = 4 Then ComboBoxDO1.Text = "Windowed #2"
                                If mybyte = 5 Then ComboBoxDO1.Text = "Economy / Sport"
                                If mybyte = 6 Then ComboBoxDO1.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDO1.Text = "Stallup Mode"
                                If mybyte = 0 Then ComboBoxDO1.Text = "None"
                                DO1TypeOld = mybyte
                                do1type = mybyte

                                DO2TypeOld = Val(processingdata.Substring(4, 3))
                                mybyte = Val(processingdata.Substring(4, 3))
                                If mybyte = 1 Then ComboBoxDO2.Text = "Overdrive Off"
                                If mybyte = 2 Then ComboBoxDO2.Text = "Torque Reduction"
                                If mybyte = 3 Then ComboBoxDO2.Text = "Windowed #1"
                                If mybyte = 4 Then ComboBoxDO2.Text = "Windowed #2"
                                If mybyte = 5 Then ComboBoxDO2.Text = "Economy / Sport"
                                If mybyte = 6 Then ComboBoxDO2.Text = "Auto / Manual"
                                If mybyte = 7 Then ComboBoxDO2.Text = "Stallup Mode"
                                If mybyte = 0 Then ComboBoxDO2.Text = "None"
                                DO2TypeOld = mybyte
                                do2type = mybyte

                                frm2 = Val(processingdata.Substring(7, 3))
                                UpBtnFnOld = Val(processingdata.Substring(10, 3))
                                mybyte = Val(processingdata.Substring(10, 3))
                                If mybyte = 0 Then RadioButton85.Checked = True
                                If mybyte = 1 Then RadioButton86.Checked = True

                                DnBtnFnOld = Val(processingdata.Substring(13, 3))
                                mybyte = Val(processingdata.Substring(13, 3))
                                If mybyte = 0 Then RadioButton88.Checked = True
                                If mybyte = 1 Then RadioButton87.Checked = True

                                mybyte = Val(processingdata.Substring(16, 3))
                                CheckBox61.Checked = mybyte And 1
                                CheckBox60.Checked = mybyte And 2
                                CheckBoxRevC.Checked = mybyte And 4
                                CheckBoxRevD.Checked = mybyte And 8

                                mybyte = Val(processingdata.Substring(19, 3))
                                CheckBox56.Checked = mybyte And 1
                                CheckBox55.Checked = mybyte And 2
                                CheckBox50.Checked = mybyte And 4
                                CheckBox49.Checked = mybyte And 8
                                CheckBox57.Checked = mybyte And 16

                                SolCConfigOld = Val(processingdata.Substring(22, 3))

                                mybyte = Val(processingdata.Substring(22, 3))
                                SolCConfig = mybyte
                                If mybyte = 0 Then ComboBoxSolCConfig.Text = "None"
                                If mybyte = 1 Then ComboBoxSolCConfig.Text = "Shift Solenoid"
                                If mybyte = 2 Then ComboBoxSolCConfig.Text = "Lockup Solenoid"
                                If mybyte = 3 Then ComboBoxSolCConfig.Text = "PCS Solenoid"
                                If SolCConfig = 2 Then CheckLockup.Enabled = True Else CheckLockup.Enabled = False

                                SolDConfigOld = Val(processingdata.Substring(25, 3))

                                mybyte = Val(processingdata.Substring(25, 3))
                                SolDConfig = mybyte
                                If mybyte = 0 Then ComboBoxSolDConfig.Text = "None"
                                If mybyte = 1 Then ComboBoxSolDConfig.Text = "Shift Solenoid"
                                If mybyte = 2 Then ComboBoxSolDConfig.Text = "Lockup Solenoid"
                                If mybyte = 3 Then ComboBoxSolDConfig.Text = "PCS Solenoid"
                                If SolDConfig = 3 Then CheckBoxSoft.Enabled = True Else CheckBoxSoft.Enabled = False

                                stallminrpmold = Val(processingdata.Substring(28, 5))
                                StallMinRpm.Text = Val(processingdata.Substring(28, 5))

                                stallmaxrpmold = Val(processingdata.Substring(33, 5))
                                StallMaxRpm.Text = Val(processingdata.Substring(33, 5))

                                stallminmphold = Val(processingdata.Substring(38, 3))
                                StallMinMph.Text = Val(processingdata.Substring(38, 3))

                                stallmaxmphold = Val(processingdata.Substring(41, 3))
                                StallMaxMph.Text = Val(processingdata.Substring(41, 3))

                                stallmintpsold = Val(processingdata.Substring(44, 3))
                                StallMinTps.Text = Val(processingdata.Substring(44, 3))

                                stallmaxtpsold = Val(processingdata.Substring(47, 3))
                                StallMaxTps.Text = Val(processingdata.Substring(47, 3))

                                mybyte = Val(processingdata.Substring(50, 2))
                                CheckBoxStallEnable.Checked = mybyte And 1
                                CheckBoxStallBrake.Checked = mybyte And 2
                                CheckBoxStallInput.Checked = mybyte And 4
                                CheckBoxStall2ND.Checked = mybyte And 8

                                ' M counts toward dataload even though it sets no flag.
                                dataload = dataload + 1

                            End If

                        End If

                        If processingdata.Chars(0) = "O" Then
                            ' O also has a 96-character table layout further up. Only this length
                            ' reaches the settings below.
                            If processingdata.Length = 52 Then


                                ' Only bits 0 and 1 are used, one per digital output.
                                mybyte = Val(processingdata.Substring(1, 3))
                                ' Example: 002 checks CheckBoxInvertDO2 and clears
                                ' CheckBoxInvertDO1.
                                CheckBoxInvertDO1.Checked = mybyte And 1
                                CheckBoxInvertDO2.Checked = mybyte And 2

                                textboxpcs21Preold = Val(processingdata.Substring(4, 3))
                                TextBoxPcs21Pre.Text = Val(processingdata.Substring(4, 3))

                                textboxpcs32Preold = Val(processingdata.Substring(7, 3))
                                TextBoxPcs32Pre.Text = Val(processingdata.Substring(7, 3))

                                textboxpcs43Preold = Val(processingdata.Substring(10, 3))
                                TextBoxPcs43Pre.Text = Val(processingdata.Substring(10, 3))

                                textboxpcs54Preold = Val(processingdata.Substring(13, 3))
                                TextBoxPcs54Pre.Text = Val(processingdata.Substring(13, 3))

                                textboxpcs65Preold = Val(processingdata.Substring(16, 3))
                                TextBoxPcs65Pre.Text = Val(processingdata.Substring(16, 3))

                                ' Six ratchet values for gears 1 to 6 at 19 to 36, then the margin
                                ' at 37.
                                textboxratchet1old = Val(processingdata.Substring(19, 3))
                                TextBoxRatchet1.Text = Val(processingdata.Substring(19, 3))

                                textboxratchet2old = Val(processingdata.Substring(22, 3))
                                TextBoxRatchet2.Text = Val(processingdata.Substring(22, 3))

                                textboxratchet3old = Val(processingdata.Substring(25, 3))
                                TextBoxRatchet3.Text = Val(processingdata.Substring(25, 3))

                                textboxratchet4old = Val(processingdata.Substring(28, 3))
                                TextBoxRatchet4.Text = Val(processingdata.Substring(28, 3))

                                textboxratchet5old = Val(processingdata.Substring(31, 3))
                                TextBoxRatchet5.Text = Val(processingdata.Substring(31, 3))

                                textboxratchet6old = Val(processingdata.Substring(34, 3))
                                TextBoxRatchet6.Text = Val(processingdata.Substring(34, 3))

                                textboxratchetmarginold = Val(processingdata.Substring(37, 3))
                                TextBoxRatchetMargin.Text = Val(processingdata.Substring(37, 3))


                                ' AI1 accepts codes 0 to 4 and AI2 accepts 0 to 5. Code 5 on AI2
                                ' is what keeps ComboBoxDI5 from being disabled below. Unmatched
                                ' codes keep the combo text but are still stored.
                                AI1TypeOld = Val(processingdata.Substring(40, 3))
                                mybyte = Val(processingdata.Substring(40, 3))
                                If mybyte = 0 Then ComboBoxAI1.Text = "None"
                                If mybyte = 1 Then ComboBoxAI1.Text = "Throttle Position"
                                If mybyte = 2 Then ComboBoxAI1.Text = "Ratchet Shifter"
                                If mybyte = 3 Then ComboBoxAI1.Text = "Shift Selector"
                                If mybyte = 4 Then ComboBoxAI1.Text = "RAW Analog"
                                ' ai1type keeps the raw code. AI1 has no entry for 5, so a 5 here
                                ' is stored while ComboBoxAI1 keeps its previous text.
                                ai1type = mybyte

                                AI2TypeOld = Val(processingdata.Substring(43, 3))
                                mybyte = Val(processingdata.Substring(43, 3))
                                If mybyte = 0 Then ComboBoxAI2.Text = "None"
                                If mybyte = 1 Then ComboBoxAI2.Text = "Throttle Position"
                                If mybyte = 2 Then ComboBoxAI2.Text = "Ratchet Shifter"
                                If mybyte = 3 Then ComboBoxAI2.Text = "Shift Selector"
                                If mybyte = 4 Then ComboBoxAI2.Text = "RAW Analog"
                                If mybyte = 5 Then ComboBoxAI2.Text = "Digital Input DI5"
                                ai2type = mybyte

                                ' Applies only when connectedtype is above 3. connectedtype comes
                                ' from the A message, so the result depends on that message
                                ' arriving first. Nothing in this block enables the box again.
                                If connectedtype > 3 And ai2type <> 5 Then ComboBoxDI5.Enabled = False

                                ' One character at 46, and only bit 0 is used. The 43-character A
                                ' message sets the same checkbox from its own field, so whichever
                                ' message arrives last decides.
                                mybyte = Val(processingdata.Substring(46, 1))

                                CheckBoxRESET.Checked = mybyte And 1

                                dataload = dataload + 1

                                ' This is the only place that sets DataLoaded(9).
                                DataLoaded(9) = True


                            End If

                        End If

                        If processingdata.Chars(0) = "Q" Then
                            ' Q also has a 96-character table layout further up. This 65-character
                            ' layout holds the solenoid A and B roles, the duty and frequency
                            ' settings, and the post-shift and downshift pressures.
                            If processingdata.Length = 65 Then

                                ' Same solenoid role codes as for C and D, 0 to 3.
                                SolAConfigOld = Val(processingdata.Substring(1, 3))
                                mybyte = Val(processingdata.Substring(1, 3))
                                SolAConfig = mybyte
                                If mybyte = 0 Then ComboBoxSolAConfig.Text = "None"
                                If mybyte = 1 Then ComboBoxSolAConfig.Text = "Shift Solenoid"
                                If mybyte = 2 Then ComboBoxSolAConfig.Text = "Lockup Solenoid"
                                If mybyte = 3 Then ComboBoxSolAConfig.Text = "PCS Solenoid"

                                SolBConfigOld = Val(processingdata.Substring(4, 3))
                                mybyte = Val(processingdata.Substring(4, 3))
                                SolBConfig = mybyte
                                If mybyte = 0 Then ComboBoxSolBConfig.Text = "None"
                                If mybyte = 1 Then ComboBoxSolBConfig.Text = "Shift Solenoid"
                                If mybyte = 2 Then ComboBoxSolBConfig.Text = "Lockup Solenoid"
                                If mybyte = 3 Then ComboBoxSolBConfig.Text = "PCS Solenoid"

                                ' Duties are 3-digit fields; the frequencies at 13 and 18 are
                                ' 5-digit.
                                SolDDutyOld = Val(processingdata.Substring(7, 3))
                                TbSolDDuty.Text = Val(processingdata.Substring(7, 3))

                                DO1DutyOld = Val(processingdata.Substring(10, 3))
                                TbDO1Duty.Text = Val(processingdata.Substring(10, 3))

                                SolDFreqOld = Val(processingdata.Substring(13, 5))
                                ' The frequency fields are five digits wide, so they hold values
                                ' up to 99999, unlike the 3-digit duty fields before them.
                                TbSolDFreq.Text = Val(processingdata.Substring(13, 5))

                                DO1FreqOld = Val(processingdata.Substring(18, 5))
                                TbDO1Freq.Text = Val(processingdata.Substring(18, 5))

                                ' Post-shift pressures for the five upshifts at 23 to 37, then the
                                ' five downshifts at 38 to 52.
                                textboxpcs12Postold = Val(processingdata.Substring(23, 3))
                                TextBoxPCS12Post.Text = Val(processingdata.Substring(23, 3))

                                textboxpcs23Postold = Val(processingdata.Substring(26, 3))
                                TextBoxPCS23Post.Text = Val(processingdata.Substring(26, 3))

                                textboxpcs34Postold = Val(processingdata.Substring(29, 3))
                                TextBoxPCS34Post.Text = Val(processingdata.Substring(29, 3))

                                textboxpcs45Postold = Val(processingdata.Substring(32, 3))
                                TextBoxPCS45Post.Text = Val(processingdata.Substring(32, 3))

                                textboxpcs56Postold = Val(processingdata.Substring(35, 3))
                                TextBoxPCS56Post.Text = Val(processingdata.Substring(35, 3))

                                textboxpcs21Postold = Val(processingdata.Substring(38, 3))
                                TextBoxPCS21Post.Text = Val(processingdata.Substring(38, 3))

                                textboxpcs32Postold = Val(processingdata.Substring(41, 3))
                                TextBoxPCS32Post.Text = Val(processingdata.Substring(41, 3))

                                textboxpcs43Postold = Val(processingdata.Substring(44, 3))
                                TextBoxPCS43Post.Text = Val(processingdata.Substring(44, 3))

                                textboxpcs54Postold = Val(processingdata.Substring(47, 3))
                                TextBoxPCS54Post.Text = Val(processingdata.Substring(47, 3))

                                textboxpcs65Postold = Val(processingdata.Substring(50, 3))
                                TextBoxPCS65Post.Text = Val(processingdata.Substring(50, 3))

                                TextBoxPcsTpsDnPreOld = Val(processingdata.Substring(53, 3))
                                TextBoxPcsTpsDnPre.Text = Val(processingdata.Substring(53, 3))

                                TextBoxPcsTpsDnPostOld = Val(processingdata.Substring(56, 3))
                                TextBoxPcsTpsDnPost.Text = Val(processingdata.Substring(56, 3))

                                TextBoxPcsTmpDnPreOld = Val(processingdata.Substring(59, 3))
                                TextBoxPcsTmpDnPre.Text = Val(processingdata.Substring(59, 3))

                                TextBoxPcsTmpDnPostOld = Val(processingdata.Substring(62, 3))
                                TextBoxPcsTmpDnPost.Text = Val(processingdata.Substring(62, 3))

                                dataload = dataload + 1
                                ' This is the only place that sets DataLoaded(10).
                                DataLoaded(10) = True
                            End If
                        End If


                        If processingdata.Chars(0) = "V" Then
                            ' Characters 4 to 13 are not read.
                            If processingdata.Length = 68 Then
                                TransType = Val(processingdata.Substring(1, 3))
                                ' Codes 0 to 3 select a list entry by its text. Other codes leave
                                ' the selection as it was but are still stored in TransType.
                                If TransType = 0 Then CBTransType.SelectedItem = "None"
                                If TransType = 1 Then CBTransType.SelectedItem = "Mitsu W4A33"
                                If TransType = 2 Then CBTransType.SelectedItem = "Toyota A340E"
                                If TransType = 3 Then CBTransType.SelectedItem = "Subaru 4EAT P1"

                                ' Pulses per revolution for the input and output shafts, kept both
                                ' as numbers and as box text.
                                InputShaftPPR = Val(processingdata.Substring(14, 3))
                                ' The box text is the number converted to a string, so a field of
                                ' 040 shows as "40".
                                TBInputShaftPPR.Text = InputShaftPPR

                                OutputShaftPPR = Val(processingdata.Substring(17, 3))
                                TBOutputShaftPPR.Text = OutputShaftPPR

                                FnRpm = Val(processingdata.Substring(20, 3))
                                ' Codes 0 to 4 choose a frequency input. The same mapping repeats
                                ' for speed, input RPM and output RPM.
                                If FnRpm = 0 Then CBRPM.SelectedItem = "None"
                                If FnRpm = 1 Then CBRPM.SelectedItem = "Frequency Input #1"
                                If FnRpm = 2 Then CBRPM.SelectedItem = "Frequency Input #2"
                                If FnRpm = 3 Then CBRPM.SelectedItem = "Frequency Input #3"
                                If FnRpm = 4 Then CBRPM.SelectedItem = "Frequency Input #4"

                                FnMph = Val(processingdata.Substring(23, 3))
                                If FnMph = 0 Then CBSpeed.SelectedItem = "None"
                                If FnMph = 1 Then CBSpeed.SelectedItem = "Frequency Input #1"
                                If FnMph = 2 Then CBSpeed.SelectedItem = "Frequency Input #2"
                                If FnMph = 3 Then CBSpeed.SelectedItem = "Frequency Input #3"
                                If FnMph = 4 Then CBSpeed.SelectedItem = "Frequency Input #4"

                                FnInputRpm = Val(processingdata.Substring(26, 3))
                                If FnInputRpm = 0 Then CBInputRpm.SelectedItem = "None"
                                If FnInputRpm = 1 Then CBInputRpm.SelectedItem = "Frequency Input #1"
                                If FnInputRpm = 2 Then CBInputRpm.SelectedItem = "Frequency Input #2"
                                If FnInputRpm = 3 Then CBInputRpm.SelectedItem = "Frequency Input #3"
                                If FnInputRpm = 4 Then CBInputRpm.SelectedItem = "Frequency Input #4"

                                FnOutputRpm = Val(processingdata.Substring(29, 3))
                                If FnOutputRpm = 0 Then CBOutputRPM.SelectedItem = "None"
                                If FnOutputRpm = 1 Then CBOutputRPM.SelectedItem = "Frequency Input #1"
                                If FnOutputRpm = 2 Then CBOutputRPM.SelectedItem = "Frequency Input #2"
                                If FnOutputRpm = 3 Then CBOutputRPM.SelectedItem = "Frequency Input #3"
                                If FnOutputRpm = 4 Then CBOutputRPM.SelectedItem = "Frequency Input #4"

                                ' Four smoothing values at 32, 35, 38 and 41.
                                smoothing1 = Val(processingdata.Substring(32, 3))
                                ' Each smoothing box shows the stored Integer, so a field of 008
                                ' shows as "8".
                                TBSmoothing1.Text = smoothing1

                                smoothing2 = Val(processingdata.Substring(35, 3))
                                TBSmoothing2.Text = smoothing2

                                smoothing3 = Val(processingdata.Substring(38, 3))
                                TBSmoothing3.Text = smoothing3

                                smoothing4 = Val(processingdata.Substring(41, 3))
                                TBSmoothing4.Text = smoothing4

                                ' Codes 0 to 4 choose an analog input. The same mapping repeats
                                ' for the range, temperature and pressure functions.
                                FnTps = Val(processingdata.Substring(44, 3))
                                If FnTps = 0 Then CbFnTPS.SelectedItem = "None"
                                If FnTps = 1 Then CbFnTPS.SelectedItem = "Analog Input #1"
                                If FnTps = 2 Then CbFnTPS.SelectedItem = "Analog Input #2"
                                If FnTps = 3 Then CbFnTPS.SelectedItem = "Analog Input #3"
                                If FnTps = 4 Then CbFnTPS.SelectedItem = "Analog Input #4"

                                FnPrnd = Val(processingdata.Substring(47, 3))
                                If FnPrnd = 0 Then CbFnPRND.SelectedItem = "None"
                                If FnPrnd = 1 Then CbFnPRND.SelectedItem = "Analog Input #1"
                                If FnPrnd = 2 Then CbFnPRND.SelectedItem = "Analog Input #2"
                                If FnPrnd = 3 Then CbFnPRND.SelectedItem = "Analog Input #3"
                                If FnPrnd = 4 Then CbFnPRND.SelectedItem = "Analog Input #4"

                                FnTemp = Val(processingdata.Substring(50, 3))
                                If FnTemp = 0 Then CbFnTemp.SelectedItem = "None"
                                If FnTemp = 1 Then CbFnTemp.SelectedItem = "Analog Input #1"
                                If FnTemp = 2 Then CbFnTemp.SelectedItem = "Analog Input #2"
                                If FnTemp = 3 Then CbFnTemp.SelectedItem = "Analog Input #3"
                                If FnTemp = 4 Then CbFnTemp.SelectedItem = "Analog Input #4"

                                FnPres = Val(processingdata.Substring(53, 3))
                                If FnPres = 0 Then CbFnPres.SelectedItem = "None"
                                If FnPres = 1 Then CbFnPres.SelectedItem = "Analog Input #1"
                                If FnPres = 2 Then CbFnPres.SelectedItem = "Analog Input #2"
                                If FnPres = 3 Then CbFnPres.SelectedItem = "Analog Input #3"
                                If FnPres = 4 Then CbFnPres.SelectedItem = "Analog Input #4"

                                dataload = dataload + 1
                                ' This is the only place that sets DataLoaded(11).
                                DataLoaded(11) = True

                            End If
                        End If

                        If processingdata.Chars(0) = "1" Then
                            ' Five tables of 3-digit values: six base duties at 1, six shift
                            ' durations at 19, six temperature duties at 37, six voltage duties at
                            ' 55, then three PRN duties at 73 to 81. Characters 82 to 86 are not
                            ' read. The arrays are filled from index 1, so index 0 is never set
                            ' here.
                            If processingdata.Length = 87 Then


                                ' Each value goes to the Table array, the InTable array and a box.
                                ' The InTable copy keeps the value as received.
                                TableBaseDuty(1) = Val(processingdata.Substring(1, 3))
                                InTableBaseDuty(1) = Val(processingdata.Substring(1, 3))
                                TBBaseDuty1.Text = Val(processingdata.Substring(1, 3))

                                TableBaseDuty(2) = Val(processingdata.Substring(4, 3))
                                InTableBaseDuty(2) = Val(processingdata.Substring(4, 3))
                                TBBaseDuty2.Text = Val(processingdata.Substring(4, 3))

                                TableBaseDuty(3) = Val(processingdata.Substring(7, 3))
                                InTableBaseDuty(3) = Val(processingdata.Substring(7, 3))
                                TBBaseDuty3.Text = Val(processingdata.Substring(7, 3))

                                TableBaseDuty(4) = Val(processingdata.Substring(10, 3))
                                InTableBaseDuty(4) = Val(processingdata.Substring(10, 3))
                                TBBaseDuty4.Text = Val(processingdata.Substring(10, 3))

                                TableBaseDuty(5) = Val(processingdata.Substring(13, 3))
                                InTableBaseDuty(5) = Val(processingdata.Substring(13, 3))
                                TBBaseDuty5.Text = Val(processingdata.Substring(13, 3))

                                TableBaseDuty(6) = Val(processingdata.Substring(16, 3))
                                InTableBaseDuty(6) = Val(processingdata.Substring(16, 3))
                                TBBaseDuty6.Text = Val(processingdata.Substring(16, 3))

                                TableShiftDurTemp(1) = Val(processingdata.Substring(19, 3))
                                InTableShiftDurTemp(1) = Val(processingdata.Substring(19, 3))
                                TBShiftDurTemp1.Text = Val(processingdata.Substring(19, 3))

                                TableShiftDurTemp(2) = Val(processingdata.Substring(22, 3))
                                InTableShiftDurTemp(2) = Val(processingdata.Substring(22, 3))
                                TBShiftDurTemp2.Text = Val(processingdata.Substring(22, 3))

                                TableShiftDurTemp(3) = Val(processingdata.Substring(25, 3))
                                InTableShiftDurTemp(3) = Val(processingdata.Substring(25, 3))
                                TBShiftDurTemp3.Text = Val(processingdata.Substring(25, 3))

                                TableShiftDurTemp(4) = Val(processingdata.Substring(28, 3))
                                InTableShiftDurTemp(4) = Val(processingdata.Substring(28, 3))
                                TBShiftDurTemp4.Text = Val(processingdata.Substring(28, 3))

                                TableShiftDurTemp(5) = Val(processingdata.Substring(31, 3))
                                InTableShiftDurTemp(5) = Val(processingdata.Substring(31, 3))
                                TBShiftDurTemp5.Text = Val(processingdata.Substring(31, 3))

                                TableShiftDurTemp(6) = Val(processingdata.Substring(34, 3))
                                InTableShiftDurTemp(6) = Val(processingdata.Substring(34, 3))
                                TBShiftDurTemp6.Text = Val(processingdata.Substring(34, 3))

                                TableBaseDutyTemp(1) = Val(processingdata.Substring(37, 3))
                                InTableBaseDutyTemp(1) = Val(processingdata.Substring(37, 3))
                                TBBaseDutyTemp1.Text = Val(processingdata.Substring(37, 3))

                                TableBaseDutyTemp(2) = Val(processingdata.Substring(40, 3))
                                InTableBaseDutyTemp(2) = Val(processingdata.Substring(40, 3))
                                TBBaseDutyTemp2.Text = Val(processingdata.Substring(40, 3))

                                TableBaseDutyTemp(3) = Val(processingdata.Substring(43, 3))
                                InTableBaseDutyTemp(3) = Val(processingdata.Substring(43, 3))
                                TBBaseDutyTemp3.Text = Val(processingdata.Substring(43, 3))

                                TableBaseDutyTemp(4) = Val(processingdata.Substring(46, 3))
                                InTableBaseDutyTemp(4) = Val(processingdata.Substring(46, 3))
                                TBBaseDutyTemp4.Text = Val(processingdata.Substring(46, 3))

                                TableBaseDutyTemp(5) = Val(processingdata.Substring(49, 3))
                                InTableBaseDutyTemp(5) = Val(processingdata.Substring(49, 3))
                                TBBaseDutyTemp5.Text = Val(processingdata.Substring(49, 3))

                                TableBaseDutyTemp(6) = Val(processingdata.Substring(52, 3))
                                InTableBaseDutyTemp(6) = Val(processingdata.Substring(52, 3))
                                TBBaseDutyTemp6.Text = Val(processingdata.Substring(52, 3))

                                TableBaseDutyVolt(1) = Val(processingdata.Substring(55, 3))
                                InTableBaseDutyVolt(1) = Val(processingdata.Substring(55, 3))
                                TBBaseDutyVolt1.Text = Val(processingdata.Substring(55, 3))

                                TableBaseDutyVolt(2) = Val(processingdata.Substring(58, 3))
                                InTableBaseDutyVolt(2) = Val(processingdata.Substring(58, 3))
                                TBBaseDutyVolt2.Text = Val(processingdata.Substring(58, 3))

                                TableBaseDutyVolt(3) = Val(processingdata.Substring(61, 3))
                                InTableBaseDutyVolt(3) = Val(processingdata.Substring(61, 3))
                                TBBaseDutyVolt3.Text = Val(processingdata.Substring(61, 3))

                                TableBaseDutyVolt(4) = Val(processingdata.Substring(64, 3))
                                InTableBaseDutyVolt(4) = Val(processingdata.Substring(64, 3))
                                TBBaseDutyVolt4.Text = Val(processingdata.Substring(64, 3))

                                TableBaseDutyVolt(5) = Val(processingdata.Substring(67, 3))
                                InTableBaseDutyVolt(5) = Val(processingdata.Substring(67, 3))
                                TBBaseDutyVolt5.Text = Val(processingdata.Substring(67, 3))

                                TableBaseDutyVolt(6) = Val(processingdata.Substring(70, 3))
                                InTableBaseDutyVolt(6) = Val(processingdata.Substring(70, 3))
                                TBBaseDutyVolt6.Text = Val(processingdata.Substring(70, 3))

                                ' Only three PRN values are read, filling indexes 1 to 3 of the
                                ' PRN arrays. Other indexes of those arrays are left unchanged.
                                TableBaseDutyPRN(1) = Val(processingdata.Substring(73, 3))
                                InTableBaseDutyPRN(1) = Val(processingdata.Substring(73, 3))
                                TBBaseDutyPRN1.Text = Val(processingdata.Substring(73, 3))

                                TableBaseDutyPRN(2) = Val(processingdata.Substring(76, 3))
                                InTableBaseDutyPRN(2) = Val(processingdata.Substring(76, 3))
                                TBBaseDutyPRN2.Text = Val(processingdata.Substring(76, 3))

                                TableBaseDutyPRN(3) = Val(processingdata.Substring(79, 3))
                                InTableBaseDutyPRN(3) = Val(processingdata.Substring(79, 3))
                                TBBaseDutyPRN3.Text = Val(processingdata.Substring(79, 3))

                                dataload = dataload + 1
                                ' This is the only place that sets DataLoaded(16).
                                DataLoaded(16) = True

                            End If
                        End If


                        If processingdata.Chars(0) = "2" Then
                            ' Six PRND shift durations at 1, six PRND base duties at 19, three
                            ' invert flags at 37, 40 and 43, and TCUtoRPM at 46. Characters 49 to
                            ' 51 are not read.
                            If processingdata.Length = 52 Then


                                ' As in the 87-character layout, the arrays are filled from index
                                ' 1 to 6 and index 0 is not written.
                                TableShiftDurPRND(1) = Val(processingdata.Substring(1, 3))
                                InTableShiftDurPRND(1) = Val(processingdata.Substring(1, 3))
                                TBShiftDurPRND1.Text = Val(processingdata.Substring(1, 3))

                                TableShiftDurPRND(2) = Val(processingdata.Substring(4, 3))
                                InTableShiftDurPRND(2) = Val(processingdata.Substring(4, 3))
                                TBShiftDurPRND2.Text = Val(processingdata.Substring(4, 3))

                                TableShiftDurPRND(3) = Val(processingdata.Substring(7, 3))
                                InTableShiftDurPRND(3) = Val(processingdata.Substring(7, 3))
                                TBShiftDurPRND3.Text = Val(processingdata.Substring(7, 3))

                                TableShiftDurPRND(4) = Val(processingdata.Substring(10, 3))
                                InTableShiftDurPRND(4) = Val(processingdata.Substring(10, 3))
                                TBShiftDurPRND4.Text = Val(processingdata.Substring(10, 3))

                                TableShiftDurPRND(5) = Val(processingdata.Substring(13, 3))
                                InTableShiftDurPRND(5) = Val(processingdata.Substring(13, 3))
                                TBShiftDurPRND5.Text = Val(processingdata.Substring(13, 3))

                                TableShiftDurPRND(6) = Val(processingdata.Substring(16, 3))
                                InTableShiftDurPRND(6) = Val(processingdata.Substring(16, 3))
                                TBShiftDurPRND6.Text = Val(processingdata.Substring(16, 3))

                                TableBaseDutyPRND(1) = Val(processingdata.Substring(19, 3))
                                InTableBaseDutyPRND(1) = Val(processingdata.Substring(19, 3))
                                TBBaseDutyPRND1.Text = Val(processingdata.Substring(19, 3))

                                TableBaseDutyPRND(2) = Val(processingdata.Substring(22, 3))
                                InTableBaseDutyPRND(2) = Val(processingdata.Substring(22, 3))
                                TBBaseDutyPRND2.Text = Val(processingdata.Substring(22, 3))

                                TableBaseDutyPRND(3) = Val(processingdata.Substring(25, 3))
                                InTableBaseDutyPRND(3) = Val(processingdata.Substring(25, 3))
                                TBBaseDutyPRND3.Text = Val(processingdata.Substring(25, 3))

                                TableBaseDutyPRND(4) = Val(processingdata.Substring(28, 3))
                                InTableBaseDutyPRND(4) = Val(processingdata.Substring(28, 3))
                                TBBaseDutyPRND4.Text = Val(processingdata.Substring(28, 3))

                                TableBaseDutyPRND(5) = Val(processingdata.Substring(31, 3))
                                InTableBaseDutyPRND(5) = Val(processingdata.Substring(31, 3))
                                TBBaseDutyPRND5.Text = Val(processingdata.Substring(31, 3))

                                TableBaseDutyPRND(6) = Val(processingdata.Substring(34, 3))
                                InTableBaseDutyPRND(6) = Val(processingdata.Substring(34, 3))
                                TBBaseDutyPRND6.Text = Val(processingdata.Substring(34, 3))

                                ' The three invert values are stored raw, with no box and no bit
                                ' decoding.
                                InvertDigitalA = Val(processingdata.Substring(37, 3))
                                InvertDigitalB = Val(processingdata.Substring(40, 3))
                                InvertDigitalC = Val(processingdata.Substring(43, 3))
                                ' TCUtoRPM, its "old" copy and its box all take the same field at
                                ' 46.
                                TCUtoRPM = Val(processingdata.Substring(46, 3))

                                textboxtcutorpmold = Val(processingdata.Substring(46, 3))
                                TextBoxTCUtoRPM.Text = Val(processingdata.Substring(46, 3))

                                dataload = dataload + 1
                                ' This is the only place that sets DataLoaded(17).
                                DataLoaded(17) = True

                            End If
                        End If


                        If processingdata.Chars(0) = "3" Then
                            ' Fifteen 3-digit function codes cover indexes 1 to 45. Characters 46
                            ' to 69 are not read, and nothing in this block is shown on the form.
                            If processingdata.Length = 70 Then
                                FnUpBtn = Val(processingdata.Substring(1, 3))
                                FnDnBtn = Val(processingdata.Substring(4, 3))
                                FnBrakeSw = Val(processingdata.Substring(7, 3))
                                FnStallSw = Val(processingdata.Substring(10, 3))
                                FnAutoSw = Val(processingdata.Substring(13, 3))
                                FnMapSw = Val(processingdata.Substring(16, 3))
                                FnWinterSw = Val(processingdata.Substring(19, 3))
                                FnOverdriveSw = Val(processingdata.Substring(22, 3))
                                FnParkSw = Val(processingdata.Substring(25, 3))
                                FnReverseSw = Val(processingdata.Substring(28, 3))
                                FnNeutralSw = Val(processingdata.Substring(31, 3))
                                FnDriveSw = Val(processingdata.Substring(34, 3))
                                Fn3rdSw = Val(processingdata.Substring(37, 3))
                                Fn2ndSw = Val(processingdata.Substring(40, 3))
                                FnLowSw = Val(processingdata.Substring(43, 3))

                                dataload = dataload + 1
                                ' This is the only place that sets DataLoaded(18). None of the
                                ' fifteen function codes appears on the form.
                                DataLoaded(18) = True


                            End If

                        End If

                        If processingdata.Chars(0) = "C" Then
                            If processingdata.Length = 59 Then


                                Dim hold As Double
                                ' Checksum: the numeric values of all sixteen fields covering
                                ' indexes 1 to 53 are added, integer-divided by 8 and compared
                                ' with the 5-digit trailer at 54. Example: fields summing to 4007
                                ' give 500, so the trailer must read "00500". A field added to
                                ' this layout has to be added to this sum, and the trailer offset
                                ' has to move with it.
                                hold = Val(processingdata.Substring(1, 3)) + Val(processingdata.Substring(4, 3)) + Val(processingdata.Substring(7, 3)) + _
                                        Val(processingdata.Substring(10, 3)) + Val(processingdata.Substring(13, 3)) + Val(processingdata.Substring(16, 3)) + _
                                        Val(processingdata.Substring(19, 3)) + Val(processingdata.Substring(22, 4)) + Val(processingdata.Substring(26, 3)) + _
                                        Val(processingdata.Substring(29, 5)) + Val(processingdata.Substring(34, 5)) + Val(processingdata.Substring(39, 3)) + _
                                        Val(processingdata.Substring(42, 3)) + Val(processingdata.Substring(45, 3)) + Val(processingdata.Substring(48, 3)) + _
                                        Val(processingdata.Substring(51, 3))

                                ' Integer division drops the remainder, so every sum from 4000 to
                                ' 4007 gives 500, and all of them match a trailer of 00500.
                                hold = CLng(hold) \ 8
                                ' The computed value is shown even when it does not match.
                                ' Label287 shows the received trailer only when it does match.
                                Label293.Text = hold

                                ' No field of this message is applied unless the sum matches. The
                                ' fields at 22, 26, 34 and 45 count toward the sum but are not
                                ' displayed.
                                If hold = Val(processingdata.Substring(54, 5)) Then


                                    ' Visible takes the numeric field as Boolean, so any nonzero
                                    ' value lights the LED.
                                    SolAled.Visible = Val(processingdata.Substring(1, 3))
                                    sola = Val(processingdata.Substring(1, 3))

                                    SolBled.Visible = Val(processingdata.Substring(4, 3))
                                    solb = Val(processingdata.Substring(4, 3))

                                    SolCled.Visible = Val(processingdata.Substring(7, 3))
                                    solc = Val(processingdata.Substring(7, 3))

                                    ' The button LEDs follow their raw fields, but the values are
                                    ' not stored in any variable.
                                    UpBtnLed.Visible = Val(processingdata.Substring(10, 3))
                                    DnBtnLed.Visible = Val(processingdata.Substring(13, 3))

                                    OdLed.Visible = Val(processingdata.Substring(16, 3))
                                    overdrive = Val(processingdata.Substring(16, 3))
                                    ' overdrive is reduced to 0 or 1. sola, solb and solc keep the
                                    ' raw field.
                                    If overdrive > 0 Then overdrive = 1

                                    ' The gear is copied to five boxes in this layout, but only
                                    ' three or two in the layouts below.
                                    gear = Val(processingdata.Substring(19, 3))
                                    TextBoxGear.Text = gear
                                    TextBoxGear3.Text = gear
                                    TextBoxgear4.Text = gear
                                    TextBox60.Text = gear
                                    TextBox56.Text = gear

                                    ' ProgressBar.Value throws when set above Maximum, so larger
                                    ' readings pin the bar at Maximum.
                                    If Val(processingdata.Substring(29, 5)) < ProgressBarRPM.Maximum Then
                                        ProgressBarRPM.Value = Val(processingdata.Substring(29, 5))
                                    Else : ProgressBarRPM.Value = ProgressBarRPM.Maximum
                                    End If

                                    ' rpm and the five RPM boxes take the full value even when the
                                    ' bar above was pinned at Maximum.
                                    rpm = Val(processingdata.Substring(29, 5))
                                    TBRPM.Text = rpm
                                    TextBoxRPM3.Text = rpm
                                    TextBoxRPM4.Text = rpm
                                    TextBox54.Text = rpm
                                    TextBox58.Text = rpm

                                    ' EcoLED treats the raw field as a Boolean. economy keeps it
                                    ' unreduced in this layout.
                                    EcoLED.Visible = Val(processingdata.Substring(39, 3))
                                    economy = Val(processingdata.Substring(39, 3))

                                    ' Adaptive percentage at 42, shown as a plain number.
                                    LabelAdaptive.Text = "Adaptive Mode % = " & Val(processingdata.Substring(42, 3))
                                    AdaptiveMode = Val(processingdata.Substring(42, 3))
                                    TextBoxAdaptive3.Text = Val(processingdata.Substring(42, 3))
                                    TextBoxAdaptive4.Text = Val(processingdata.Substring(42, 3))

                                    ' Codes 1 to 8 show the lockup solenoid as a letter A to H,
                                    ' and 0 clears it. Other codes leave the previous letter.
                                    mybyte = Val(processingdata.Substring(48, 3))

                                    If mybyte = 0 Then
                                        TbLockSol.Text = " "
                                    End If

                                    If mybyte = 1 Then
                                        TbLockSol.Text = "A"
                                    End If

                                    If mybyte = 2 Then
                                        TbLockSol.Text = "B"
                                    End If

                                    If mybyte = 3 Then
                                        TbLockSol.Text = "C"
                                    End If

                                    If mybyte = 4 Then
                                        TbLockSol.Text = "D"
                                    End If

                                    If mybyte = 5 Then
                                        TbLockSol.Text = "E"
                                    End If

                                    If mybyte = 6 Then
                                        TbLockSol.Text = "F"
                                    End If

                                    If mybyte = 7 Then
                                        TbLockSol.Text = "G"
                                    End If

                                    If mybyte = 8 Then
                                        TbLockSol.Text = "H"
                                    End If


                                    ' Same letter mapping for the pressure control solenoid.
                                    mybyte = Val(processingdata.Substring(51, 3))

                                    If mybyte = 0 Then
                                        TbPcsSol.Text = " "
                                    End If

                                    If mybyte = 1 Then
                                        TbPcsSol.Text = "A"
                                    End If

                                    If mybyte = 2 Then
                                        TbPcsSol.Text = "B"
                                    End If

                                    If mybyte = 3 Then
                                        TbPcsSol.Text = "C"
                                    End If

                                    If mybyte = 4 Then
                                        TbPcsSol.Text = "D"
                                    End If

                                    If mybyte = 5 Then
                                        TbPcsSol.Text = "E"
                                    End If

                                    If mybyte = 6 Then
                                        TbPcsSol.Text = "F"
                                    End If

                                    If mybyte = 7 Then
                                        TbPcsSol.Text = "G"
                                    End If

                                    If mybyte = 8 Then
                                        TbPcsSol.Text = "H"
                                    End If

                                    Label287.Text = Val(processingdata.Substring(54, 5))

                                    ' usbConn runs after every accepted live frame unless
                                    ' ConRefresh is set. Datalog runs only after C messages, never
                                    ' after D, K, N, R or P.
                                    If ConRefresh = False Then
                                        usbConn()
                                    End If
                                    ' logger is only read here. When it is True, Datalog runs
                                    ' after every field of the frame has been applied, so it sees
                                    ' this frame's values.
                                    If logger = True Then Datalog()

                                End If

                            End If


                            ' The 62-character layout adds a 3-digit field at 54 to the sum and
                            ' moves the trailer to 57. It does not update the lock and pressure
                            ' solenoid letters.
                            If processingdata.Length = 62 Then


                                Dim hold As Double
                                hold = Val(processingdata.Substring(1, 3)) + Val(processingdata.Substring(4, 3)) + Val(processingdata.Substring(7, 3)) + _
                                        Val(processingdata.Substring(10, 3)) + Val(processingdata.Substring(13, 3)) + Val(processingdata.Substring(16, 3)) + _
                                        Val(processingdata.Substring(19, 3)) + Val(processingdata.Substring(22, 4)) + Val(processingdata.Substring(26, 3)) + _
                                        Val(processingdata.Substring(29, 5)) + Val(processingdata.Substring(34, 5)) + Val(processingdata.Substring(39, 3)) + _
                                        Val(processingdata.Substring(42, 3)) + Val(processingdata.Substring(45, 3)) + Val(processingdata.Substring(48, 3)) + _
                                        Val(processingdata.Substring(51, 3)) + Val(processingdata.Substring(54, 3))
                                ' Example: with 4000 in the first sixteen fields and 016 at 54,
                                ' the sum is 4016 and the trailer has to read 00502.
                                hold = CLng(hold) \ 8
                                Label293.Text = hold

                                ' Only a matching sum applies the fields, the same rule as the 59
                                ' layout.
                                If hold = Val(processingdata.Substring(57, 5)) Then


                                    SolAled.Visible = Val(processingdata.Substring(1, 3))
                                    sola = Val(processingdata.Substring(1, 3))

                                    SolBled.Visible = Val(processingdata.Substring(4, 3))
                                    solb = Val(processingdata.Substring(4, 3))

                                    SolCled.Visible = Val(processingdata.Substring(7, 3))
                                    solc = Val(processingdata.Substring(7, 3))

                                    UpBtnLed.Visible = Val(processingdata.Substring(10, 3))
                                    DnBtnLed.Visible = Val(processingdata.Substring(13, 3))

                                    OdLed.Visible = Val(processingdata.Substring(16, 3))
                                    overdrive = Val(processingdata.Substring(16, 3))
                                    If overdrive > 0 Then overdrive = 1

                                    TextBoxGear.Text = Val(processingdata.Substring(19, 3))
                                    TextBoxGear3.Text = Val(processingdata.Substring(19, 3))
                                    TextBoxgear4.Text = Val(processingdata.Substring(19, 3))
                                    gear = Val(processingdata.Substring(19, 3))

                                    If Val(processingdata.Substring(29, 5)) < ProgressBarRPM.Maximum Then
                                        ProgressBarRPM.Value = Val(processingdata.Substring(29, 5))
                                    Else : ProgressBarRPM.Value = ProgressBarRPM.Maximum
                                    End If

                                    TBRPM.Text = Val(processingdata.Substring(29, 5))
                                    TextBoxRPM3.Text = Val(processingdata.Substring(29, 5))
                                    TextBoxRPM4.Text = Val(processingdata.Substring(29, 5))
                                    rpm = Val(processingdata.Substring(29, 5))

                                    EcoLED.Visible = Val(processingdata.Substring(39, 3))
                                    economy = Val(processingdata.Substring(39, 3))

                                    LabelAdaptive.Text = "Adaptive Mode % = " & Val(processingdata.Substring(42, 3))
                                    AdaptiveMode = Val(processingdata.Substring(42, 3))
                                    TextBoxAdaptive3.Text = Val(processingdata.Substring(42, 3))
                                    TextBoxAdaptive4.Text = Val(processingdata.Substring(42, 3))

                                    ' As in the 59-character layout, Label287 shows the trailer
                                    ' only after it has matched.
                                    Label287.Text = Val(processingdata.Substring(57, 5))
                                    If ConRefresh = False Then
                                        usbConn()
                                    End If
                                    If logger = True Then Datalog()

                                End If

                            End If

                            ' The 51- and 42-character layouts carry no checksum and are applied
                            ' as received.
                            If processingdata.Length = 51 Then


                                SolAled.Visible = Val(processingdata.Substring(1, 3))
                                sola = Val(processingdata.Substring(1, 3))

                                SolBled.Visible = Val(processingdata.Substring(4, 3))
                                solb = Val(processingdata.Substring(4, 3))

                                SolCled.Visible = Val(processingdata.Substring(7, 3))
                                solc = Val(processingdata.Substring(7, 3))

                                UpBtnLed.Visible = Val(processingdata.Substring(10, 3))
                                DnBtnLed.Visible = Val(processingdata.Substring(13, 3))

                                OdLed.Visible = Val(processingdata.Substring(16, 3))
                                overdrive = Val(processingdata.Substring(16, 3))
                                If overdrive > 0 Then overdrive = 1

                                TextBoxGear.Text = Val(processingdata.Substring(19, 3))
                                TextBoxGear3.Text = Val(processingdata.Substring(19, 3))
                                TextBoxgear4.Text = Val(processingdata.Substring(19, 3))
                                gear = Val(processingdata.Substring(19, 3))

                                If Val(processingdata.Substring(29, 5)) < ProgressBarRPM.Maximum Then
                                    ProgressBarRPM.Value = Val(processingdata.Substring(29, 5))
                                Else : ProgressBarRPM.Value = ProgressBarRPM.Maximum
                                End If

                                TBRPM.Text = Val(processingdata.Substring(29, 5))
                                TextBoxRPM3.Text = Val(processingdata.Substring(29, 5))
                                TextBoxRPM4.Text = Val(processingdata.Substring(29, 5))
                                rpm = Val(processingdata.Substring(29, 5))

                                EcoLED.Visible = Val(processingdata.Substring(39, 3))
                                economy = Val(processingdata.Substring(39, 3))

                                LabelAdaptive.Text = "Adaptive Mode % = " & Val(processingdata.Substring(42, 3))
                                AdaptiveMode = Val(processingdata.Substring(42, 3))
                                TextBoxAdaptive3.Text = Val(processingdata.Substring(42, 3))
                                TextBoxAdaptive4.Text = Val(processingdata.Substring(42, 3))

                                If ConRefresh = False Then
                                    ' Every live C layout calls usbConn, and Datalog when logger
                                    ' is True, whether or not that layout carries a checksum.
                                    usbConn()
                                End If
                                If logger = True Then Datalog()

                            End If
                            ' The shortest C layout ends with the economy field at 39 to 41. It
                            ' carries no adaptive value and leaves AdaptiveMode and its boxes
                            ' unchanged.
                            If processingdata.Length = 42 Then


                                SolAled.Visible = Val(processingdata.Substring(1, 3))
                                sola = Val(processingdata.Substring(1, 3))

                                SolBled.Visible = Val(processingdata.Substring(4, 3))
                                solb = Val(processingdata.Substring(4, 3))

                                SolCled.Visible = Val(processingdata.Substring(7, 3))
                                solc = Val(processingdata.Substring(7, 3))

                                UpBtnLed.Visible = Val(processingdata.Substring(10, 3))
                                DnBtnLed.Visible = Val(processingdata.Substring(13, 3))

                                OdLed.Visible = Val(processingdata.Substring(16, 3))
                                overdrive = Val(processingdata.Substring(16, 3))
                                If overdrive > 0 Then overdrive = 1

                                TextBoxGear.Text = Val(processingdata.Substring(19, 3))
                                gear = Val(processingdata.Substring(19, 3))

                                ' Only two gear boxes and two RPM boxes are updated in this
                                ' layout.
                                TextBoxGear3.Text = Val(processingdata.Substring(19, 3))

                                If Val(processingdata.Substring(29, 5)) < ProgressBarRPM.Maximum Then
                                    ProgressBarRPM.Value = Val(processingdata.Substring(29, 5))
                                Else : ProgressBarRPM.Value = ProgressBarRPM.Maximum
                                End If

                                TBRPM.Text = Val(processingdata.Substring(29, 5))
                                TextBoxRPM3.Text = Val(processingdata.Substring(29, 5))

                                rpm = Val(processingdata.Substring(29, 5))

                                EcoLED.Visible = Val(processingdata.Substring(39, 3))
                                economy = Val(processingdata.Substring(39, 3))
                                ' Only this layout reduces economy to 0 or 1; the other layouts
                                ' store the raw field.
                                If economy > 0 Then economy = 1

                                If ConRefresh = False Then
                                    usbConn()
                                End If
                                If logger = True Then Datalog()

                            End If

                        End If

                        If processingdata.Chars(0) = "D" Then
                            ' 60 characters. Fields 1 to 54, including the 1-character fields at
                            ' 35 and 54, are summed, divided by 8 and compared with the trailer at
                            ' 55. The fields at 4 and at 42 to 53 count toward the sum but are not
                            ' shown.
                            If processingdata.Length = 60 Then


                                Dim hold As Double
                                hold = Val(processingdata.Substring(1, 3)) + Val(processingdata.Substring(4, 3)) + Val(processingdata.Substring(7, 3)) + _
                                        Val(processingdata.Substring(10, 3)) + Val(processingdata.Substring(13, 4)) + Val(processingdata.Substring(17, 4)) + _
                                        Val(processingdata.Substring(21, 4)) + Val(processingdata.Substring(25, 4)) + Val(processingdata.Substring(29, 3)) + _
                                        Val(processingdata.Substring(32, 3)) + Val(processingdata.Substring(35, 1)) + Val(processingdata.Substring(36, 3)) + _
                                        Val(processingdata.Substring(39, 3)) + Val(processingdata.Substring(42, 3)) + Val(processingdata.Substring(45, 3)) + _
                                        Val(processingdata.Substring(48, 3)) + Val(processingdata.Substring(51, 3)) + Val(processingdata.Substring(54, 1))
                                ' Example: fields that sum to 1600 give 200, so the trailer has to
                                ' read 00200.
                                hold = CLng(hold) \ 8


                                ' Label294 shows the computed value whether or not it matches.
                                ' Label288 shows the received trailer only after a match.
                                Label294.Text = hold


                                ' Nothing in this message is applied unless the sum matches.
                                If hold = Val(processingdata.Substring(55, 5)) Then


                                    SolDled.Visible = Val(processingdata.Substring(1, 3))
                                    sold = Val(processingdata.Substring(1, 3))
                                    ' sold is reduced to 0 or 1 after its raw value has set the
                                    ' LED.
                                    If sold > 0 Then sold = 1

                                    ' Converted to volts: subtract 5, divide by 50.2, round to one
                                    ' decimal and clamp to 0 to 5. Example: 130 gives 2.49 and is
                                    ' shown as "2.5V"; 256 gives exactly 5.0.
                                    rawTPS = Val(processingdata.Substring(7, 3))
                                    rawTPS = rawTPS - 5.0
                                    rawTPS = rawTPS / 50.2
                                    ' Math.Round uses banker's rounding by default, so a value
                                    ' exactly halfway between two tenths rounds to the even tenth.
                                    rawTPS = Math.Round(rawTPS, 1)
                                    If rawTPS < 0.0 Then rawTPS = 0.0
                                    If rawTPS > 5.0 Then rawTPS = 5.0

                                    ' The "0.0" format always shows one decimal, so 3 shows as
                                    ' "3.0V". The decimal separator follows the current culture.
                                    rawTPSLabel.Text = rawTPS.ToString("0.0") + "V"

                                    ' Above Maximum this bar keeps its previous value. The RPM bar
                                    ' is pinned at Maximum instead.
                                    If Val(processingdata.Substring(10, 3)) <= TPSProgressBar.Maximum Then
                                        ' Value may equal Maximum, so the test uses <=. Readings
                                        ' above Maximum are skipped rather than clamped.
                                        TPSProgressBar.Value = Val(processingdata.Substring(10, 3))
                                    End If

                                    TBTPS.Text = Val(processingdata.Substring(10, 3)) & "%"
                                    TextBox57.Text = Val(processingdata.Substring(10, 3)) & "%"
                                    TextBox53.Text = Val(processingdata.Substring(10, 3)) & "%"


                                    ' Scaled by 10: 45 percent becomes 450.
                                    tps = Val(processingdata.Substring(10, 3)) * 10.0

                                    ' TPSpointer takes the unscaled percentage, unlike tps.
                                    TPSpointer = Val(processingdata.Substring(10, 3))

                                    TextBoxTPS3.Text = Val(processingdata.Substring(10, 3)) & "%"
                                    TextBoxTPS4.Text = Val(processingdata.Substring(10, 3)) & "%"

                                    ' The analog inputs use a different scale: subtract 20, divide
                                    ' by 200, round to two decimals and clamp to 0 to 5. Example:
                                    ' 0520 gives 2.50 V and 1020 gives 5.00 V.
                                    ai1 = Val(processingdata.Substring(13, 4))
                                    ai1 = (ai1 - 20.0) / 200.0
                                    ' Example: a field of 0010 gives -0.05, which the clamp below
                                    ' raises to 0.00. A field of 1100 gives 5.40, which is clamped
                                    ' to 5.00.
                                    ai1 = Math.Round(ai1, 2)
                                    If ai1 < 0.0 Then ai1 = 0.0
                                    If ai1 > 5.0 Then ai1 = 5.0
                                    TBAI1.Text = ai1.ToString("0.00") + "V"

                                    ai2 = Val(processingdata.Substring(17, 4))
                                    ai2 = (ai2 - 20.0) / 200.0
                                    ai2 = Math.Round(ai2, 2)
                                    If ai2 < 0.0 Then ai2 = 0.0
                                    If ai2 > 5.0 Then ai2 = 5.0
                                    TBAI2.Text = ai2.ToString("0.00") + "V"

                                    ai3 = Val(processingdata.Substring(21, 4))
                                    ai3 = (ai3 - 20.0) / 200.0
                                    ai3 = Math.Round(ai3, 2)
                                    If ai3 < 0.0 Then ai3 = 0.0
                                    If ai3 > 5.0 Then ai3 = 5.0
                                    TBAI3.Text = ai3.ToString("0.00") + "V"

                                    ai4 = Val(processingdata.Substring(25, 4))
                                    ai4 = (ai4 - 20.0) / 200.0
                                    ai4 = Math.Round(ai4, 2)
                                    If ai4 < 0.0 Then ai4 = 0.0
                                    If ai4 > 5.0 Then ai4 = 5.0
                                    TBAI4.Text = ai4.ToString("0.00") + "V"

                                    ' The TPS calibration points use the same scale as rawTPS
                                    ' above.
                                    TpsCal0 = Val(processingdata.Substring(29, 3))
                                    TpsCal0 = TpsCal0 - 5.0
                                    TpsCal0 = TpsCal0 / 50.2
                                    TpsCal0 = Math.Round(TpsCal0, 1)
                                    If TpsCal0 < 0.0 Then TpsCal0 = 0.0
                                    If TpsCal0 > 5.0 Then TpsCal0 = 5.0
                                    LabelTPScal0.Text = TpsCal0.ToString("0.0") + "V"

                                    TpsCal100 = Val(processingdata.Substring(32, 3))
                                    TpsCal100 = TpsCal100 - 5.0
                                    TpsCal100 = TpsCal100 / 50.2
                                    TpsCal100 = Math.Round(TpsCal100, 1)
                                    If TpsCal100 < 0.0 Then TpsCal100 = 0.0
                                    If TpsCal100 > 5.0 Then TpsCal100 = 5.0
                                    LabelTPScal100.Text = TpsCal100.ToString("0.0") + "V"

                                    ' A single digit at 35.
                                    LabelRatchet.Text = "Ratchet = " & Val(processingdata.Substring(35, 1))
                                    ratchet = Val(processingdata.Substring(35, 1))

                                    ' Bits 0 to 7 are digital inputs 1 to 8. Each is stored as 0
                                    ' or 1 and mirrored on its LED.
                                    mybyte = Val(processingdata.Substring(36, 3))

                                    ' Each branch writes both the variable and the LED, so the two
                                    ' always agree after a matched message.
                                    If mybyte And 1 Then
                                        di1 = 1
                                        DI1LED2.Visible = True
                                    Else : di1 = 0
                                        DI1LED2.Visible = False
                                    End If
                                    If mybyte And 2 Then
                                        di2 = 1
                                        DI2LED2.Visible = True
                                    Else : di2 = 0
                                        DI2LED2.Visible = False
                                    End If
                                    If mybyte And 4 Then
                                        di3 = 1
                                        DI3LED2.Visible = True
                                    Else : di3 = 0
                                        DI3LED2.Visible = False
                                    End If
                                    If mybyte And 8 Then
                                        di4 = 1
                                        DI4LED2.Visible = True
                                    Else : di4 = 0
                                        DI4LED2.Visible = False
                                    End If
                                    If mybyte And 16 Then
                                        di5 = 1
                                        DI5LED2.Visible = True
                                    Else : di5 = 0
                                        DI5LED2.Visible = False
                                    End If
                                    If mybyte And 32 Then
                                        di6 = 1
                                        DI6LED2.Visible = True
                                    Else : di6 = 0
                                        DI6LED2.Visible = False
                                    End If
                                    If mybyte And 64 Then
                                        di7 = 1
                                        DI7LED2.Visible = True
                                    Else : di7 = 0
                                        DI7LED2.Visible = False
                                    End If
                                    If mybyte And 128 Then
                                        di8 = 1
                                        DI8LED2.Visible = True
                                    Else : di8 = 0
                                        DI8LED2.Visible = False
                                    End If

                                    ' Bits 0 to 3 drive the analog input LEDs, and bits 4 and 5
                                    ' the DO1 and DO2 input LEDs.
                                    mybyte = Val(processingdata.Substring(39, 3))
                                    If mybyte And 1 Then AI1Led.Visible = True Else AI1Led.Visible = False
                                    If mybyte And 2 Then AI2Led.Visible = True Else AI2Led.Visible = False
                                    If mybyte And 4 Then AI3Led.Visible = True Else AI3Led.Visible = False
                                    If mybyte And 8 Then AI4Led.Visible = True Else AI4Led.Visible = False
                                    If mybyte And 16 Then DO1InputLed.Visible = True Else DO1InputLed.Visible = False
                                    If mybyte And 32 Then DO2InputLed.Visible = True Else DO2InputLed.Visible = False

                                    ' Shifter position code. 0 shows N/A, and values above 8 leave
                                    ' both labels unchanged.
                                    mybyte = Val(processingdata.Substring(54, 1))
                                    If mybyte = 1 Then LabelShifter.Text = "Shift Lever Position = PARK"
                                    If mybyte = 2 Then LabelShifter.Text = "Shift Lever Position = REVERSE"
                                    If mybyte = 3 Then LabelShifter.Text = "Shift Lever Position = NEUTRAL"
                                    If mybyte = 4 Then LabelShifter.Text = "Shift Lever Position = DRIVE"
                                    If mybyte = 5 Then LabelShifter.Text = "Shift Lever Position = 2ND"
                                    If mybyte = 6 Then LabelShifter.Text = "Shift Lever Position = LOW"
                                    If mybyte = 7 Then LabelShifter.Text = "Shift Lever Position = 3RD"
                                    If mybyte = 8 Then LabelShifter.Text = "Shift Lever Position = O/D OFF"
                                    If mybyte = 0 Then LabelShifter.Text = "Shift Lever Position = N/A"

                                    ' LabelShifter2 repeats the same mapping, so both labels
                                    ' always show the same text.
                                    If mybyte = 1 Then LabelShifter2.Text = "Shift Lever Position = PARK"
                                    If mybyte = 2 Then LabelShifter2.Text = "Shift Lever Position = REVERSE"
                                    If mybyte = 3 Then LabelShifter2.Text = "Shift Lever Position = NEUTRAL"
                                    If mybyte = 4 Then LabelShifter2.Text = "Shift Lever Position = DRIVE"
                                    If mybyte = 5 Then LabelShifter2.Text = "Shift Lever Position = 2ND"
                                    If mybyte = 6 Then LabelShifter2.Text = "Shift Lever Position = LOW"
                                    If mybyte = 7 Then LabelShifter2.Text = "Shift Lever Position = 3RD"
                                    If mybyte = 8 Then LabelShifter2.Text = "Shift Lever Position = O/D OFF"
                                    If mybyte = 0 Then LabelShifter2.Text = "Shift Lever Position = N/A"

                                    ' Label288 is written only inside the matched branch, so it
                                    ' keeps the last trailer that passed.
                                    Label288.Text = Val(processingdata.Substring(55, 5))
                                    ' D calls usbConn but not Datalog.
                                    If ConRefresh = False Then
                                        usbConn()
                                    End If
                                End If
                            End If

                        End If
                        If processingdata.Chars(0) = "K" Then
                            ' Fault and status message, 60 characters. Field 1 is 2 digits, then
                            ' fourteen 3-digit fields from 3 to 44, then two 5-digit fields at 45
                            ' and 50. All of them are summed, divided by 8 and compared with the
                            ' trailer at 55.
                            If processingdata.Length = 60 Then


                                Dim hold As Double
                                hold = Val(processingdata.Substring(1, 2)) + Val(processingdata.Substring(3, 3)) + Val(processingdata.Substring(6, 3)) + _
                                        Val(processingdata.Substring(9, 3)) + Val(processingdata.Substring(12, 3)) + Val(processingdata.Substring(15, 3)) + _
                                        Val(processingdata.Substring(18, 3)) + Val(processingdata.Substring(21, 3)) + Val(processingdata.Substring(24, 3)) + _
                                        Val(processingdata.Substring(27, 3)) + Val(processingdata.Substring(30, 3)) + Val(processingdata.Substring(33, 3)) + _
                                        Val(processingdata.Substring(36, 3)) + Val(processingdata.Substring(39, 3)) + Val(processingdata.Substring(42, 3)) + _
                                        Val(processingdata.Substring(45, 5)) + Val(processingdata.Substring(50, 5))
                                ' Example: fields that sum to 80 give 10, so the trailer has to
                                ' read 00010.
                                hold = CLng(hold) \ 8


                                ' Both K layouts write their computed value to Label295.
                                Label295.Text = hold

                                ' Nothing in this message is applied unless the sum matches.
                                If hold = Val(processingdata.Substring(55, 5)) Then
                                    ' The count is shown as sent, even when it is above 9.
                                    LabelCodes.Text = "Codes Found = " & Val(processingdata.Substring(1, 2))
                                    NumCodes = Val(processingdata.Substring(1, 2))
                                    ' The list is rebuilt only when the count differs from the
                                    ' last one shown. Codes that change while the count stays the
                                    ' same keep the old list.
                                    If NumCodes <> codes Then
                                        RTBCodes.Clear()
                                        ' codes stores the count before the cap below, so the
                                        ' comparison above always uses the full number the
                                        ' controller sent.
                                        codes = NumCodes
                                        ' Nine 3-digit slots at 3, 6, … 27 end at index 29, just
                                        ' before the status field at 30. A higher count would read
                                        ' into that field.
                                        If NumCodes > 9 Then NumCodes = 9

                                        ' For counts 1 to 9, pointer is 3, 6, and so on up to 27.
                                        ' With a count of 0 the loop body does not run, and the
                                        ' list stays cleared.
                                        For index As Integer = 1 To NumCodes
                                            Dim pointer As Integer = 3 * index
                                            ' Declared locally as Integer, so it hides the outer
                                            ' mybyte inside the loop only. The status fields below
                                            ' still use the outer one.
                                            Dim mybyte As Integer = Val(processingdata.Substring(pointer, 3))
                                            ' A code with no entry here adds no line, so the list
                                            ' can be shorter than the count shown in LabelCodes.
                                            If mybyte = 1 Then RTBCodes.AppendText("P0121 - Throttle Position Sensor Circuit Performance" & vbNewLine)
                                            If mybyte = 2 Then RTBCodes.AppendText("P0706 - Transmission Range Sensor Circuit Performance" & vbNewLine)
                                            If mybyte = 3 Then RTBCodes.AppendText("P0721 - Output Speed Sensor Circuit Performance" & vbNewLine)
                                            If mybyte = 4 Then RTBCodes.AppendText("P0726 - Engine Speed Input Circuit Performance" & vbNewLine)
                                            If mybyte = 5 Then RTBCodes.AppendText("P0700 - Transmission Control System Malfunction (Limp Mode)" & vbNewLine)
                                            If mybyte = 6 Then RTBCodes.AppendText("P0750 - Shift Solenoid A Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 7 Then RTBCodes.AppendText("P0755 - Shift Solenoid B Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 8 Then RTBCodes.AppendText("P0760 - Shift Solenoid C Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 9 Then RTBCodes.AppendText("P0765D - Shift Solenoid D Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 10 Then RTBCodes.AppendText("Shift Solenoid E Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 11 Then RTBCodes.AppendText("Shift Solenoid LockUp Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 12 Then RTBCodes.AppendText("Shift Solenoid Pressure Control Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 13 Then RTBCodes.AppendText("Output DO1 Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 14 Then RTBCodes.AppendText("Output DO2 Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 15 Then RTBCodes.AppendText("P0563 - System Battery Overvoltage" & vbNewLine)
                                            If mybyte = 16 Then RTBCodes.AppendText("P0753 - Shift Solenoid A Open Circuit" & vbNewLine)
                                            If mybyte = 17 Then RTBCodes.AppendText("P0758 - Shift Solenoid B Open Circuit" & vbNewLine)
                                            If mybyte = 18 Then RTBCodes.AppendText("P0763 - Shift Solenoid C Open Circuit" & vbNewLine)
                                            If mybyte = 19 Then RTBCodes.AppendText("P0768 - Shift Solenoid D Open Circuit" & vbNewLine)
                                            If mybyte = 20 Then RTBCodes.AppendText("P0773 - Shift Solenoid E Open Circuit" & vbNewLine)
                                            If mybyte = 21 Then RTBCodes.AppendText("P2736 - Shift Solenoid F Open Circuit" & vbNewLine)
                                            If mybyte = 22 Then RTBCodes.AppendText("P075D - Shift Solenoid G Open Circuit" & vbNewLine)
                                            If mybyte = 23 Then RTBCodes.AppendText("P076D - Shift Solenoid H Open Circuit" & vbNewLine)
                                            If mybyte = 24 Then RTBCodes.AppendText("P0765F - Shift Solenoid F Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 25 Then RTBCodes.AppendText("P0765G - Shift Solenoid G Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 26 Then RTBCodes.AppendText("P0765H - Shift Solenoid H Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 27 Then RTBCodes.AppendText("P0700A - Solenoid PWM Driver 1 Internal Hardware Fault" & vbNewLine)
                                            If mybyte = 28 Then RTBCodes.AppendText("P0700B - Solenoid PWM Driver 2 Internal Hardware Fault" & vbNewLine)
                                            If mybyte = 29 Then RTBCodes.AppendText("P0700C - Solenoid PWM Driver 3 Internal Hardware Fault" & vbNewLine)

                                            ' Codes 120 and 121 have their own entries. Codes 30
                                            ' to 119 add no line.
                                            If mybyte = 120 Then RTBCodes.AppendText("STKFUL - Report fault code to DorvaTo" & vbNewLine)
                                            If mybyte = 121 Then RTBCodes.AppendText("STKUNF - Report fault code to DorvaTo" & vbNewLine)
                                        Next
                                    End If

                                    ' Bit 0 feeds two checkboxes. Bits 1, 2, 3, 4 and 6 also drive
                                    ' LEDs and are kept in variables reduced to 0 or 1.
                                    mybyte = Val(processingdata.Substring(30, 3))
                                    CheckBox36.Checked = mybyte And 1
                                    CheckBox48.Checked = mybyte And 1
                                    ledtcu.Visible = mybyte And 2
                                    ledtcu2.Visible = mybyte And 2
                                    TcuActiveLed.Visible = mybyte And 2
                                    ' The raw And result is the bit's weight, 2 here, hence the
                                    ' reduction to 1.
                                    tcustate = mybyte And 2
                                    If tcustate > 0 Then tcustate = 1

                                    MapInputLed.Visible = mybyte And 4
                                    mapstate = mybyte And 4
                                    If mapstate > 0 Then mapstate = 1

                                    AutoInputLed.Visible = mybyte And 8
                                    autostate = mybyte And 8
                                    If autostate > 0 Then autostate = 1

                                    BrakeLED.Visible = mybyte And 16
                                    brakestate = mybyte And 16
                                    If brakestate > 0 Then brakestate = 1

                                    CheckBoxPRND.Checked = mybyte And 32

                                    LimpModeLed.Visible = mybyte And 64
                                    limpstate = mybyte And 64
                                    If limpstate > 0 Then limpstate = 1

                                    CheckBoxLimp.Checked = mybyte And 128

                                    ' Bit 0 is DO1 and bit 1 is DO2. do1 is already 0 or 1, while
                                    ' do2 needs the reduction.
                                    mybyte = Val(processingdata.Substring(33, 3))
                                    DO1LED2.Visible = mybyte And 1
                                    do1 = mybyte And 1

                                    DO2LED2.Visible = mybyte And 2
                                    do2 = mybyte And 2
                                    If do2 > 0 Then do2 = 1

                                    ' CheckBoxOdShifter is also set by the G settings layouts, so
                                    ' whichever of these messages arrives last decides its state.
                                    CheckBoxOdShifter.Checked = mybyte And 4
                                    CheckBoxEco.Checked = mybyte And 8

                                    MapSportLED.Visible = mybyte And 16
                                    mapstate = mybyte And 16
                                    If mapstate > 0 Then mapstate = 1

                                    MapEcoLED.Visible = mybyte And 16
                                    CheckBoxAdaptive.Checked = mybyte And 32

                                    adaptive = mybyte And 32
                                    ' adaptive is a Boolean, so an And result of 32 converts to
                                    ' True. The If then enables or disables all four adaptive
                                    ' controls together.
                                    If adaptive = True Then
                                        TextBoxAdaptive3.Enabled = True
                                        TextBoxAdaptive4.Enabled = True
                                        LabelAdaptive3.Enabled = True
                                        LabelAdaptive4.Enabled = True

                                    Else
                                        TextBoxAdaptive3.Enabled = False
                                        TextBoxAdaptive4.Enabled = False
                                        LabelAdaptive3.Enabled = False
                                        LabelAdaptive4.Enabled = False

                                    End If


                                    ' Bits 0 to 3 light the window, stall-up and stall-up input
                                    ' LEDs.
                                    mybyte = Val(processingdata.Substring(36, 3))
                                    Window1LEDon.Visible = mybyte And 1
                                    Window2LEDon.Visible = mybyte And 2
                                    StallupLEDon.Visible = mybyte And 4
                                    StallupInputLedOn.Visible = mybyte And 8

                                    ' Bits 0 to 5 mirror the pressure control options. Bit 4 feeds
                                    ' two checkboxes.
                                    mybyte = Val(processingdata.Substring(39, 3))

                                    ' These four checkboxes follow the same bit order as the G
                                    ' settings field at 8, so a K message overwrites what the last
                                    ' G message set. Unlike G, K does not update
                                    ' CheckBoxSoftDownShift2.
                                    CheckBoxSoft.Checked = mybyte And 1
                                    CheckBoxSoftDownShift.Checked = mybyte And 2
                                    CheckBox32.Checked = mybyte And 4
                                    CheckBoxPCSprnd.Checked = mybyte And 8

                                    CheckBoxSoftManDnShift.Checked = mybyte And 16
                                    CheckBoxSoftManDnShift2.Checked = mybyte And 16

                                    CheckBox45.Checked = mybyte And 32

                                    ' pcs takes bit 0 of the field at 39 before mybyte is reused
                                    ' for the lockup field.
                                    pcs = mybyte And 1
                                    mybyte = Val(processingdata.Substring(42, 3))

                                    ' Same bit order as the B lockup field, so the live state
                                    ' overwrites the configured lockup checkboxes.
                                    CheckLockup.Checked = mybyte And 1
                                    CheckLockup1.Checked = mybyte And 2
                                    CheckLockup2.Checked = mybyte And 4
                                    CheckLockup3.Checked = mybyte And 8
                                    CheckLockup4.Checked = mybyte And 16
                                    CheckLockup5.Checked = mybyte And 32
                                    CheckLockup6.Checked = mybyte And 64

                                    ' lockup takes bit 0 only, the overall switch.
                                    lockup = mybyte And 1

                                    ' Ratio in hundredths: 00285 shows "2.85:1". The bar takes the
                                    ' raw hundredths, so its Maximum is in those units.
                                    TransRatio = Val(processingdata.Substring(45, 5))
                                    ' Example: with a Maximum of 500, a ratio field of 00600 pins
                                    ' the bar at 500 while the box still shows "6:1".
                                    If TransRatio < ProgressBarRatio.Maximum Then
                                        ProgressBarRatio.Value = TransRatio
                                    Else : ProgressBarRatio.Value = ProgressBarRatio.Maximum
                                    End If
                                    TBTransRatio.Text = (TransRatio / 100.0) & ":1"
                                    ' Slip in hundredths of a percent: 01250 shows "12.5%". The
                                    ' bar takes the percentage, not the raw value.
                                    ConvSlip = Val(processingdata.Substring(50, 5))
                                    TBConverterSlip.Text = (ConvSlip / 100.0) & "%"
                                    ' The Double is converted to an Integer when assigned to
                                    ' Value, with banker's rounding. 01250 gives 12.5, which
                                    ' becomes 12.
                                    If (ConvSlip / 100.0) < ProgressBarSlip.Maximum Then
                                        ProgressBarSlip.Value = ConvSlip / 100.0
                                    Else : ProgressBarSlip.Value = ProgressBarSlip.Maximum
                                    End If
                                    Label290.Text = Val(processingdata.Substring(55, 5))

                                End If

                            End If


                            ' The 59-character layout has no ratio or slip fields. Its sum covers
                            ' 1 to 53 and its trailer sits at 54. It names fewer fault codes than
                            ' the 60 layout.
                            If processingdata.Length = 59 Then


                                Dim hold As Double
                                hold = Val(processingdata.Substring(1, 2)) + Val(processingdata.Substring(3, 3)) + Val(processingdata.Substring(6, 3)) + _
                                        Val(processingdata.Substring(9, 3)) + Val(processingdata.Substring(12, 3)) + Val(processingdata.Substring(15, 3)) + _
                                        Val(processingdata.Substring(18, 3)) + Val(processingdata.Substring(21, 3)) + Val(processingdata.Substring(24, 3)) + _
                                        Val(processingdata.Substring(27, 3)) + Val(processingdata.Substring(30, 3)) + Val(processingdata.Substring(33, 3)) + _
                                        Val(processingdata.Substring(36, 3)) + Val(processingdata.Substring(39, 3)) + Val(processingdata.Substring(42, 3)) + _
                                        Val(processingdata.Substring(45, 3)) + Val(processingdata.Substring(48, 3)) + Val(processingdata.Substring(51, 3))
                                ' Eighteen fields are summed: the 2-digit count, fourteen 3-digit
                                ' fields from 3 to 44, and three more 3-digit fields at 45, 48 and
                                ' 51.
                                hold = CLng(hold) \ 8


                                Label295.Text = hold

                                ' The trailer takes 54 to 58, one position earlier than in the
                                ' 60-character layout.
                                If hold = Val(processingdata.Substring(54, 5)) Then
                                    LabelCodes.Text = "Codes Found = " & Val(processingdata.Substring(1, 2))
                                    NumCodes = Val(processingdata.Substring(1, 2))
                                    If NumCodes <> codes Then
                                        RTBCodes.Clear()
                                        codes = NumCodes
                                        If NumCodes > 9 Then NumCodes = 9

                                        For index As Integer = 1 To NumCodes
                                            Dim pointer As Integer = 3 * index
                                            ' This list goes up to code 19, then 120 and 121.
                                            ' Codes 20 to 29 add no line in this layout.
                                            Dim mybyte As Integer = Val(processingdata.Substring(pointer, 3))
                                            If mybyte = 1 Then RTBCodes.AppendText("P0121 - Throttle Position Sensor Circuit Performance" & vbNewLine)
                                            If mybyte = 2 Then RTBCodes.AppendText("P0706 - Transmission Range Sensor Circuit Performance" & vbNewLine)
                                            If mybyte = 3 Then RTBCodes.AppendText("P0721 - Output Speed Sensor Circuit Performance" & vbNewLine)
                                            If mybyte = 4 Then RTBCodes.AppendText("P0726 - Engine Speed Input Circuit Performance" & vbNewLine)
                                            If mybyte = 5 Then RTBCodes.AppendText("P0700 - Transmission Control System Malfunction (Limp Mode)" & vbNewLine)
                                            If mybyte = 6 Then RTBCodes.AppendText("P0750 - Shift Solenoid A Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 7 Then RTBCodes.AppendText("P0755 - Shift Solenoid B Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 8 Then RTBCodes.AppendText("P0760 - Shift Solenoid C Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 9 Then RTBCodes.AppendText("P0765 - Shift Solenoid D Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 10 Then RTBCodes.AppendText("Shift Solenoid E Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 11 Then RTBCodes.AppendText("Shift Solenoid LockUp Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 12 Then RTBCodes.AppendText("Shift Solenoid Pressure Control Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 13 Then RTBCodes.AppendText("Output DO1 Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 14 Then RTBCodes.AppendText("Output DO2 Overcurrent (Output Disabled)" & vbNewLine)
                                            If mybyte = 15 Then RTBCodes.AppendText("P0563 - System Battery Overvoltage" & vbNewLine)
                                            If mybyte = 16 Then RTBCodes.AppendText("P0753 - Shift Solenoid A Open Circuit" & vbNewLine)
                                            If mybyte = 17 Then RTBCodes.AppendText("P0758 - Shift Solenoid B Open Circuit" & vbNewLine)
                                            If mybyte = 18 Then RTBCodes.AppendText("P0763 - Shift Solenoid C Open Circuit" & vbNewLine)
                                            If mybyte = 19 Then RTBCodes.AppendText("P0768 - Shift Solenoid D Open Circuit" & vbNewLine)
                                            If mybyte = 120 Then RTBCodes.AppendText("STKFUL - Report fault code to DorvaTo" & vbNewLine)
                                            If mybyte = 121 Then RTBCodes.AppendText("STKUNF - Report fault code to DorvaTo" & vbNewLine)
                                        Next
                                    End If

                                    ' From here on the status decoding matches the 60-character
                                    ' layout bit for bit, so the two blocks have to be changed
                                    ' together.
                                    mybyte = Val(processingdata.Substring(30, 3))
                                    CheckBox36.Checked = mybyte And 1
                                    CheckBox48.Checked = mybyte And 1
                                    ledtcu.Visible = mybyte And 2
                                    ledtcu2.Visible = mybyte And 2
                                    TcuActiveLed.Visible = mybyte And 2
                                    tcustate = mybyte And 2
                                    If tcustate > 0 Then tcustate = 1

                                    MapInputLed.Visible = mybyte And 4
                                    mapstate = mybyte And 4
                                    If mapstate > 0 Then mapstate = 1

                                    AutoInputLed.Visible = mybyte And 8
                                    autostate = mybyte And 8
                                    If autostate > 0 Then autostate = 1

                                    BrakeLED.Visible = mybyte And 16
                                    brakestate = mybyte And 16
                                    If brakestate > 0 Then brakestate = 1

                                    CheckBoxPRND.Checked = mybyte And 32

                                    LimpModeLed.Visible = mybyte And 64
                                    limpstate = mybyte And 64
                                    If limpstate > 0 Then limpstate = 1

                                    CheckBoxLimp.Checked = mybyte And 128

                                    mybyte = Val(processingdata.Substring(33, 3))
                                    DO1LED2.Visible = mybyte And 1
                                    do1 = mybyte And 1

                                    DO2LED2.Visible = mybyte And 2
                                    do2 = mybyte And 2
                                    If do2 > 0 Then do2 = 1

                                    CheckBoxOdShifter.Checked = mybyte And 4
                                    CheckBoxEco.Checked = mybyte And 8

                                    MapSportLED.Visible = mybyte And 16
                                    mapstate = mybyte And 16
                                    If mapstate > 0 Then mapstate = 1

                                    MapEcoLED.Visible = mybyte And 16
                                    CheckBoxAdaptive.Checked = mybyte And 32

                                    adaptive = mybyte And 32
                                    If adaptive = True Then
                                        TextBoxAdaptive3.Enabled = True
                                        TextBoxAdaptive4.Enabled = True
                                        LabelAdaptive3.Enabled = True
                                        LabelAdaptive4.Enabled = True

                                    Else
                                        TextBoxAdaptive3.Enabled = False
                                        TextBoxAdaptive4.Enabled = False
                                        LabelAdaptive3.Enabled = False
                                        LabelAdaptive4.Enabled = False

                                    End If


                                    mybyte = Val(processingdata.Substring(36, 3))
                                    Window1LEDon.Visible = mybyte And 1
                                    Window2LEDon.Visible = mybyte And 2
                                    StallupLEDon.Visible = mybyte And 4
                                    StallupInputLedOn.Visible = mybyte And 8

                                    mybyte = Val(processingdata.Substring(39, 3))

                                    CheckBoxSoft.Checked = mybyte And 1
                                    CheckBoxSoftDownShift.Checked = mybyte And 2
                                    CheckBox32.Checked = mybyte And 4
                                    CheckBoxPCSprnd.Checked = mybyte And 8

                                    CheckBoxSoftManDnShift.Checked = mybyte And 16
                                    CheckBoxSoftManDnShift2.Checked = mybyte And 16

                                    CheckBox45.Checked = mybyte And 32

                                    pcs = mybyte And 1
                                    mybyte = Val(processingdata.Substring(42, 3))

                                    CheckLockup.Checked = mybyte And 1
                                    CheckLockup1.Checked = mybyte And 2
                                    CheckLockup2.Checked = mybyte And 4
                                    CheckLockup3.Checked = mybyte And 8
                                    CheckLockup4.Checked = mybyte And 16
                                    CheckLockup5.Checked = mybyte And 32
                                    CheckLockup6.Checked = mybyte And 64

                                    lockup = mybyte And 1

                                    ' Label290 is shared with the 60-character layout, so it shows
                                    ' the trailer of the last matched K message of either length.
                                    Label290.Text = Val(processingdata.Substring(54, 5))

                                End If

                            End If

                        End If

                        If processingdata.Chars(0) = "N" Then
                            ' 60 characters: two 3-digit fields, four 5-digit frequencies at 7 to
                            ' 26 and seven 4-digit currents at 27 to 54. All are summed, divided
                            ' by 8 and compared with the trailer at 55. The field at 1 counts
                            ' toward the sum but is not shown.
                            If processingdata.Length = 60 Then


                                Dim hold As Double
                                hold = Val(processingdata.Substring(1, 3)) + Val(processingdata.Substring(4, 3)) + Val(processingdata.Substring(7, 5)) + _
                                       Val(processingdata.Substring(12, 5)) + Val(processingdata.Substring(17, 5)) + Val(processingdata.Substring(22, 5)) + _
                                       Val(processingdata.Substring(27, 4)) + Val(processingdata.Substring(31, 4)) + Val(processingdata.Substring(35, 4)) + _
                                       Val(processingdata.Substring(39, 4)) + Val(processingdata.Substring(43, 4)) + Val(processingdata.Substring(47, 4)) + _
                                       Val(processingdata.Substring(51, 4))
                                ' Example: fields that sum to 12000 give 1500, so the trailer has
                                ' to read 01500.
                                hold = CLng(hold) \ 8


                                ' Label296 shows the computed value whether or not it matches.
                                Label296.Text = hold

                                If hold = Val(processingdata.Substring(55, 5)) Then
                                    ' The raw ratchet field at 4 is shown without scaling.
                                    LabelRAWRatchet.Text = "RAW Ratchet = " & Val(processingdata.Substring(4, 3))

                                    ' Frequencies are in tenths of a hertz, and HighFreq
                                    ' multiplies by 4 first. Example: 01250 shows "125Hz", or
                                    ' "500Hz" with HighFreq set. Unlike Val, CDbl and CInt here
                                    ' raise an exception for non-numeric text.
                                    freq1 = CDbl(processingdata.Substring(7, 5))

                                    ' HighFreq1 is applied before the division by 10, so 00300
                                    ' with HighFreq1 set shows "120Hz".
                                    If HighFreq1 = True Then freq1 = freq1 * 4.0

                                    ' Dividing by 10.0 gives a Double, so odd tenths show a
                                    ' decimal: 01255 gives "125.5Hz".
                                    TBFreq1.Text = (freq1 / 10.0) & "Hz"

                                    freq2 = CDbl(processingdata.Substring(12, 5))

                                    If HighFreq2 = True Then freq2 = freq2 * 4.0

                                    TBFreq2.Text = (freq2 / 10.0) & "Hz"

                                    freq3 = CDbl(processingdata.Substring(17, 5))

                                    If HighFreq3 = True Then freq3 = freq3 * 4.0

                                    TBFreq3.Text = (freq3 / 10.0) & "Hz"

                                    freq4 = CDbl(processingdata.Substring(22, 5))

                                    ' Only input 4 shows its range on a label.
                                    If HighFreq4 = True Then
                                        freq4 = freq4 * 4.0
                                        Label182.Text = "High"
                                    Else
                                        Label182.Text = "Low"
                                    End If

                                    TBFreq4.Text = (freq4 / 10.0) & "Hz"

                                    ' Currents are in milliamps. Solenoids are flagged above 2000
                                    ' mA, and DO1 above 500 mA.
                                    CurrentA = CInt(processingdata.Substring(27, 4))
                                    SolACurrent.Text = CurrentA & "mA"
                                    ' The colour is set in both branches, so the box always
                                    ' reflects the latest reading. Example: 2150 turns it light
                                    ' coral, while 2000 does not, because the test is strictly
                                    ' greater.
                                    If CurrentA > 2000 Then SolACurrent.BackColor = Color.LightCoral Else SolACurrent.BackColor = SystemColors.Control
                                    CurrentB = CInt(processingdata.Substring(31, 4))
                                    SolBCurrent.Text = CurrentB & "mA"
                                    If CurrentB > 2000 Then SolBCurrent.BackColor = Color.LightCoral Else SolBCurrent.BackColor = SystemColors.Control
                                    currentC = CInt(processingdata.Substring(35, 4))
                                    SolCCurrent.Text = currentC & "mA"
                                    If currentC > 2000 Then SolCCurrent.BackColor = Color.LightCoral Else SolCCurrent.BackColor = SystemColors.Control
                                    currentD = CInt(processingdata.Substring(39, 4))
                                    SolDCurrent.Text = currentD & "mA"
                                    If currentD > 2000 Then SolDCurrent.BackColor = Color.LightCoral Else SolDCurrent.BackColor = SystemColors.Control
                                    currentE = CInt(processingdata.Substring(43, 4))
                                    SolECurrent.Text = currentE & "mA"
                                    If currentE > 2000 Then SolECurrent.BackColor = Color.LightCoral Else SolECurrent.BackColor = SystemColors.Control
                                    currentF = CInt(processingdata.Substring(47, 4))
                                    SolFCurrent.Text = currentF & "mA"
                                    If currentF > 2000 Then SolFCurrent.BackColor = Color.LightCoral Else SolFCurrent.BackColor = SystemColors.Control
                                    currentDO1 = CInt(processingdata.Substring(51, 4))
                                    DO1Current.Text = currentDO1 & "mA"
                                    ' DO1 uses the lower limit of 500 mA: 0501 is flagged and 0500
                                    ' is not.
                                    If currentDO1 > 500 Then DO1Current.BackColor = Color.LightCoral Else DO1Current.BackColor = SystemColors.Control

                                    ' Label291 is written only after a match.
                                    Label291.Text = Val(processingdata.Substring(55, 5))
                                End If


                            End If

                        End If

                        If processingdata.Chars(0) = "R" Then
                            If processingdata.Length = 60 Then

                                Dim hold As Double
                                ' The sum is computed and shown on Label351. No field below waits
                                ' for it to match the trailer at 55, so this message is applied as
                                ' received.
                                hold = Val(processingdata.Substring(1, 4)) + Val(processingdata.Substring(5, 4)) + Val(processingdata.Substring(9, 4)) + _
                                       Val(processingdata.Substring(13, 4)) + Val(processingdata.Substring(17, 4)) + Val(processingdata.Substring(21, 4)) + _
                                       Val(processingdata.Substring(25, 4)) + Val(processingdata.Substring(29, 4)) + Val(processingdata.Substring(33, 3)) + _
                                       Val(processingdata.Substring(36, 3)) + Val(processingdata.Substring(39, 3)) + Val(processingdata.Substring(42, 5)) + _
                                       Val(processingdata.Substring(47, 5))

                                ' The sum covers eight 4-digit fields, three 3-digit fields and
                                ' two 5-digit fields. Characters 52 to 54 are not part of it.
                                hold = CLng(hold) \ 8

                                Label351.Text = hold

                                ' Shown as the raw 4-character text, leading zeros included,
                                ' followed by a newline.
                                DO2Current.Text = processingdata.Substring(1, 4) & vbNewLine

                                ' Hundredths of a volt: 1380 gives 13.80 V. The same text fills
                                ' three boxes, and only TBBatt is flagged below 10.0 V or above
                                ' 16.5 V.
                                Batt = CDbl(processingdata.Substring(5, 4))
                                Batt = Batt / 100.0
                                Batt = Math.Round(Batt, 2)

                                ' The "n" format gives two decimals and the culture's separators,
                                ' so 13.8 shows as "13.80V".
                                TBBatt.Text = Batt.ToString("n") & "V"
                                TextBox65.Text = Batt.ToString("n") & "V"
                                TextBox61.Text = Batt.ToString("n") & "V"
                                ' Example: 0950 gives 9.50 V and 1660 gives 16.60 V, and both are
                                ' flagged. Exactly 10.00 or 16.50 is not flagged.
                                If (Batt < 10.0) Or (Batt > 16.5) Then
                                    TBBatt.BackColor = Color.LightCoral
                                Else
                                    TBBatt.BackColor = SystemColors.Control
                                End If


                                ' Raw accelerometer reading centred on 500 and clamped to 0 to
                                ' 1000. Above 499 the label shows (x - 500) / 166.67, so 833 shows
                                ' 2G, and the plus bar gets 1 to 501. At 499 or below it shows
                                ' minus (499 - x) / 166.67, so 0 shows -2.99G, and the minus bar
                                ' gets 2 to 501. Both bars therefore need a Maximum of at least
                                ' 501. XaxisG maps the same reading to 300 at rest, 599.4 at 1000
                                ' and 1.2 at 0.
                                xaxis = CDbl(processingdata.Substring(9, 4) & vbNewLine)
                                If xaxis > 499 Then
                                    If xaxis > 1000 Then xaxis = 1000.0
                                    ' Example: a reading of 750 gives an XaxisG of about 449.7 and
                                    ' a label of "1.5G".
                                    XaxisG = ((xaxis - 500.0) / 1.67) + 300.0
                                    LabelXaxis.Text = Math.Round((xaxis - 500.0) / 166.67, 2) & "G"
                                    ' For a reading of 750 the plus bar gets 251 and the minus bar
                                    ' is cleared.
                                    ProgressBarXaxisPLUS.Value = xaxis - 500 + 1
                                    ProgressBarXaxis.Value = 0
                                Else
                                    ' Example: a reading of 250 gives an XaxisG of about 150.9, a
                                    ' label of "-1.49G" and a minus bar of 251.
                                    If xaxis < 0 Then xaxis = 0.0
                                    XaxisG = 300.0 - ((499.0 - xaxis) / 1.67)
                                    LabelXaxis.Text = "-" & Math.Round((499.0 - xaxis) / 166.67, 2) & "G"
                                    ProgressBarXaxisPLUS.Value = 0
                                    ProgressBarXaxis.Value = 500 - xaxis + 1

                                End If


                                ' Same scaling and clamping as the X axis.
                                yaxis = CDbl(processingdata.Substring(13, 4) & vbNewLine)
                                If yaxis > 499 Then
                                    If yaxis > 1000 Then yaxis = 1000.0
                                    ' Example: 500 is the at-rest value. YaxisG is 300, the label
                                    ' reads "0G", and only the plus bar moves, to 1.
                                    YaxisG = ((yaxis - 500.0) / 1.67) + 300.0
                                    LabelYaxis.Text = Math.Round((yaxis - 500.0) / 166.67, 2) & "G"
                                    ProgressBarYaxisPLUS.Value = yaxis - 500 + 1
                                    ProgressBarYaxis.Value = 0
                                Else
                                    If yaxis < 0 Then yaxis = 0.0
                                    YaxisG = 300.0 - ((499.0 - yaxis) / 1.67)
                                    LabelYaxis.Text = "-" & Math.Round((499.0 - yaxis) / 166.67, 2) & "G"
                                    ProgressBarYaxisPLUS.Value = 0
                                    ProgressBarYaxis.Value = 500 - yaxis + 1

                                End If


                                ' Same scaling and clamping as the X axis.
                                zaxis = CDbl(processingdata.Substring(17, 4) & vbNewLine)
                                If zaxis > 499 Then
                                    If zaxis > 1000 Then zaxis = 1000.0
                                    ZaxisG = ((zaxis - 500.0) / 1.67) + 300.0
                                    LabelZaxis.Text = Math.Round((zaxis - 500.0) / 166.67, 2) & "G"
                                    ProgressBarZaxisPLUS.Value = zaxis - 500 + 1
                                    ProgressBarZaxis.Value = 0
                                Else
                                    If zaxis < 0 Then zaxis = 0.0
                                    ZaxisG = 300.0 - ((499.0 - zaxis) / 1.67)
                                    LabelZaxis.Text = "-" & Math.Round((499.0 - zaxis) / 166.67, 2) & "G"
                                    ProgressBarZaxisPLUS.Value = 0
                                    ProgressBarZaxis.Value = 500 - zaxis + 1

                                End If

                                ' The raw axis readings at 21, 25 and 29 are shown unscaled.
                                TextBoxXraw.Text = Val(processingdata.Substring(21, 4))
                                TextBoxYraw.Text = Val(processingdata.Substring(25, 4))
                                TextBoxZraw.Text = Val(processingdata.Substring(29, 4))

                                ' Bit 0 is the test flag. Bits 1 to 6 turn solenoids A to F green
                                ' when set.
                                mybyte = Val(processingdata.Substring(33, 3))
                                ' Example: 006 is 4 plus 2, so SolaTest and SolbTest turn green
                                ' and the test checkbox is cleared.
                                CheckBoxTestOutData1.Checked = mybyte And 1


                                ' Each solenoid box is set in both branches, so a cleared bit
                                ' always restores ControlLight instead of leaving the box green.
                                If mybyte And 2 Then
                                    SolaTest.BackColor = Color.GreenYellow
                                Else
                                    SolaTest.BackColor = SystemColors.ControlLight
                                End If

                                If mybyte And 4 Then
                                    SolbTest.BackColor = Color.GreenYellow
                                Else
                                    SolbTest.BackColor = SystemColors.ControlLight
                                End If
                                If mybyte And 8 Then
                                    SolcTest.BackColor = Color.GreenYellow
                                Else
                                    SolcTest.BackColor = SystemColors.ControlLight
                                End If
                                If mybyte And 16 Then
                                    SolDTest.BackColor = Color.GreenYellow
                                Else
                                    SolDTest.BackColor = SystemColors.ControlLight
                                End If
                                If mybyte And 32 Then
                                    SolETest.BackColor = Color.GreenYellow
                                Else
                                    SolETest.BackColor = SystemColors.ControlLight
                                End If

                                If mybyte And 64 Then
                                    SolFTest.BackColor = Color.GreenYellow
                                Else
                                    SolFTest.BackColor = SystemColors.ControlLight
                                End If

                                ' Only bits 1 and 2 are read, for DO1 and DO2.
                                mybyte = Val(processingdata.Substring(36, 3))

                                ' Example: 006 is 4 plus 2, so both DO boxes turn green.
                                If mybyte And 2 Then
                                    DO1test.BackColor = Color.GreenYellow
                                Else
                                    DO1test.BackColor = SystemColors.ControlLight
                                End If


                                If mybyte And 4 Then
                                    DO2test.BackColor = Color.GreenYellow
                                Else
                                    DO2test.BackColor = SystemColors.ControlLight
                                End If

                                ' Any nonzero value shows the lockup LED.
                                LockLED.Visible = Val(processingdata.Substring(39, 3))

                                mybyte = Val(processingdata.Substring(42, 3))
                                ' Example: 129 is 128 plus 1, so IO1_LED and IO8_LED show and the
                                ' other six hide.
                                IO1_LED.Visible = mybyte And 1
                                IO2_LED.Visible = mybyte And 2
                                IO3_LED.Visible = mybyte And 4
                                IO4_LED.Visible = mybyte And 8
                                IO5_LED.Visible = mybyte And 16
                                IO6_LED.Visible = mybyte And 32
                                IO7_LED.Visible = mybyte And 64
                                IO8_LED.Visible = mybyte And 128


                                ' Input and output shaft speeds. Their bars are pinned at Maximum,
                                ' like the RPM bar.
                                InputRPM = Val(processingdata.Substring(45, 5))
                                OutputRPM = Val(processingdata.Substring(50, 5))

                                ' The test uses <, so a value equal to Maximum takes the Else
                                ' branch, which sets the same value.
                                If InputRPM < ProgressBarInput.Maximum Then
                                    ProgressBarInput.Value = InputRPM
                                Else : ProgressBarInput.Value = ProgressBarInput.Maximum
                                End If
                                If OutputRPM < ProgressBarOutput.Maximum Then
                                    ProgressBarOutput.Value = OutputRPM
                                Else : ProgressBarOutput.Value = ProgressBarOutput.Maximum
                                End If
                                ' The boxes show the raw speeds even when a bar was pinned.
                                TBInputShaftRPM.Text = InputRPM
                                TBOutputShaftRPM.Text = OutputRPM

                                ' The trailer is shown as received, without being compared with
                                ' the sum.
                                Label352.Text = Val(processingdata.Substring(55, 5))

                            End If

                        End If

                        If processingdata.Chars(0) = "P" Then
                            ' 59 characters: sixteen 3-digit fields at 1 to 48 and a 5-digit speed
                            ' at 49, summed, divided by 8 and compared with the trailer at 54. The
                            ' fields at 7 to 18 count toward the sum but are not shown.
                            If processingdata.Length = 59 Then

                                Dim hold As Double

                                hold = Val(processingdata.Substring(1, 3)) + Val(processingdata.Substring(4, 3)) + Val(processingdata.Substring(7, 3)) + _
                                       Val(processingdata.Substring(10, 3)) + Val(processingdata.Substring(13, 3)) + Val(processingdata.Substring(16, 3)) + _
                                       Val(processingdata.Substring(19, 3)) + Val(processingdata.Substring(22, 3)) + Val(processingdata.Substring(25, 3)) + _
                                       Val(processingdata.Substring(28, 3)) + Val(processingdata.Substring(31, 3)) + Val(processingdata.Substring(34, 3)) + _
                                       Val(processingdata.Substring(37, 3)) + Val(processingdata.Substring(40, 3)) + Val(processingdata.Substring(43, 3)) + _
                                       Val(processingdata.Substring(46, 3)) + Val(processingdata.Substring(49, 5))

                                ' Example: fields that sum to 2400 give 300, so the trailer has to
                                ' read 00300.
                                hold = CLng(hold) \ 8
                                ' Label297 shows the computed value whether or not it matches.
                                Label297.Text = hold

                                ' Nothing in this message is applied unless the sum matches.
                                If hold = Val(processingdata.Substring(54, 5)) Then


                                    ' Device type codes 0, 50, 55 and 60 each set all three
                                    ' labels. Any other code leaves them as they were.
                                    If Val(processingdata.Substring(1, 3)) = 0 Then AuxDev1.Text = "Device Type = Not Connected"
                                    If Val(processingdata.Substring(1, 3)) = 0 Then AuxDev1FRM.Text = "Device Firmware Version = N/A"
                                    If Val(processingdata.Substring(1, 3)) = 0 Then AuxDevType.Text = "Device Connection Type = N/A"

                                    If Val(processingdata.Substring(1, 3)) = 50 Then AuxDev1.Text = "Device Type = SMART 2 I/O Expansion Module"
                                    ' For the three connected device codes, the firmware label
                                    ' shows the 3-digit field at 4 as a plain number, so 012 shows
                                    ' as 12.
                                    If Val(processingdata.Substring(1, 3)) = 50 Then AuxDev1FRM.Text = "Device Firmware Version = " & Val(processingdata.Substring(4, 3))
                                    If Val(processingdata.Substring(1, 3)) = 50 Then AuxDevType.Text = "Device Connection Type = SMART 2"

                                    If Val(processingdata.Substring(1, 3)) = 55 Then AuxDev1.Text = "Device Type = SMART 2 Handheld"
                                    If Val(processingdata.Substring(1, 3)) = 55 Then AuxDev1FRM.Text = "Device Firmware Version = " & Val(processingdata.Substring(4, 3))
                                    If Val(processingdata.Substring(1, 3)) = 55 Then AuxDevType.Text = "Device Connection Type = SMART 2"

                                    If Val(processingdata.Substring(1, 3)) = 60 Then AuxDev1.Text = "Device Type = SMART 2 Display"
                                    If Val(processingdata.Substring(1, 3)) = 60 Then AuxDev1FRM.Text = "Device Firmware Version = " & Val(processingdata.Substring(4, 3))
                                    If Val(processingdata.Substring(1, 3)) = 60 Then AuxDevType.Text = "Device Connection Type = SMART 2"

                                    ' The diagnostic counters at 19 to 46 are shown as plain
                                    ' numbers.
                                    Label195.Text = "PWM Faults = " & Val(processingdata.Substring(19, 3))
                                    Label227.Text = "NumShifts = " & Val(processingdata.Substring(22, 3))
                                    Label228.Text = "MAX AI1 = " & Val(processingdata.Substring(25, 3))
                                    Label238.Text = "MAX AI2 = " & Val(processingdata.Substring(28, 3))
                                    Label241.Text = "MAX A = " & Val(processingdata.Substring(31, 3))
                                    Label242.Text = "MAX B = " & Val(processingdata.Substring(34, 3))
                                    Label243.Text = "MAX C = " & Val(processingdata.Substring(37, 3))
                                    Label277.Text = "MAX D = " & Val(processingdata.Substring(40, 3))
                                    Label281.Text = "MAX DO1 = " & Val(processingdata.Substring(43, 3))
                                    Label286.Text = "MAX Volts = " & Val(processingdata.Substring(46, 3))

                                    ' Speed in tenths of a mile per hour: 00655 gives 65.5 MPH and
                                    ' 105.4 KPH. The bar always takes MPH, whichever unit is
                                    ' displayed.
                                    MPH = Val(processingdata.Substring(49, 5))
                                    If StandardMeasure = True Then
                                        TBMPH.Text = (MPH / 10.0) & "MPH"
                                    End If

                                    MPH = MPH / 10.0
                                    ' KPH uses the MPH value after the division, so 65.5 times
                                    ' 1.609 is 105.3895, which rounds to 105.4.
                                    KPH = MPH * 1.609
                                    ' Only KPH is rounded, to one decimal.
                                    KPH = Math.Round(KPH, 1)

                                    ' StandardMeasure picks the unit for the three speed boxes,
                                    ' TextBox55, TextBox59 and the unit labels. All of them are
                                    ' rewritten on every matched P message, so a change to
                                    ' StandardMeasure shows with the next one.
                                    If StandardMeasure = True Then
                                        TBMPH.Text = MPH
                                        TextBoxMPH3.Text = MPH
                                        TextBoxMPH4.Text = MPH
                                        Label93.Text = "MPH"
                                        Label167.Text = "MPH"
                                        LabelVehicleSpeed.Text = "Vehicle Speed MPH ="
                                        TextBox55.Text = MPH
                                        TextBox59.Text = MPH
                                    Else
                                        TBMPH.Text = KPH
                                        TextBoxMPH3.Text = KPH
                                        TextBoxMPH4.Text = KPH
                                        Label93.Text = "KPH"
                                        Label167.Text = "KPH"
                                        LabelVehicleSpeed.Text = "Vehicle Speed KPH ="
                                        TextBox55.Text = KPH
                                        TextBox59.Text = KPH
                                    End If

                                    ' The test uses <=, so a speed equal to Maximum is set
                                    ' directly rather than through the Else branch.
                                    If MPH <= ProgressBarMPH.Maximum Then
                                        ProgressBarMPH.Value = MPH
                                    Else
                                        ProgressBarMPH.Value = ProgressBarMPH.Maximum
                                    End If

                                    ' Label292 is written only after a match.
                                    Label292.Text = Val(processingdata.Substring(54, 5))

                                End If


                            End If

                        End If

                        'read diagnostics directly

                        If processingdata.Chars(0) = "T" AndAlso processingdata.Length >= 42 Then
                            ' The last field ends at index 41, so the message needs at least 42
                            ' characters; shorter ones are skipped.
                            LabelTicks.Text = Val(processingdata.Substring(1, 5)) & "ms"

                            ' Result is a 3-digit field at 6, shown without scaling.
                            LabelSecs.Text = "Result= " & Val(processingdata.Substring(6, 3))

                            Dim myDuty As Integer
                            ' myDuty is a local Integer, so Val's Double is converted when it is
                            ' assigned. Every duty box and label below shows the same value with a
                            ' "%" suffix.
                            myDuty = Val(processingdata.Substring(9, 3))
                            ' This overwrites TextBoxPcsDuty, which the G settings message also
                            ' fills, and adds a "%" suffix.
                            TextBoxPcsDuty.Text = myDuty & "%"
                            LabelMins.Text = "duty= " & myDuty & "%"
                            TextBox67.Text = myDuty & "%"
                            TextBox63.Text = myDuty & "%"
                            ' X1, X2, Y1 and Y2 are four consecutive 3-digit fields from 12 to 23.
                            LabelX1.Text = "X1= " & Val(processingdata.Substring(12, 3))
                            LabelX2.Text = "X2= " & Val(processingdata.Substring(15, 3))
                            LabelY1.Text = "Y1= " & Val(processingdata.Substring(18, 3))
                            LabelY2.Text = "Y2= " & Val(processingdata.Substring(21, 3))
                            LabelTPS.Text = "TPS= " & Val(processingdata.Substring(24, 3))
                            LabelDur.Text = "ShiftDur= " & Val(processingdata.Substring(27, 4))
                            ' shiftdur is a 4-digit field at 27, shown with an "MS" suffix.
                            shiftdur = Val(processingdata.Substring(27, 4))
                            TextBox62.Text = shiftdur & "MS"
                            TextBox66.Text = shiftdur & "MS"
                            ' IO7 and IO8 are 4-digit fields at 34 and 38. IO8 ends at 41, the
                            ' last index the length test allows for.
                            LabelIOx.Text = "IOx= " & Val(processingdata.Substring(31, 3))
                            LabelIO7.Text = "IO7= " & Val(processingdata.Substring(34, 4))
                            LabelIO8.Text = "IO8= " & Val(processingdata.Substring(38, 4))


                        End If

                        If processingdata.Chars(0) = "6" Then
                            ' 33 characters. Characters 10 to 15 and 28 to 32 are not read.
                            If processingdata.Length = 33 Then

                                ' Any nonzero value lights the LED; sole, solf and solg keep the
                                ' raw field.
                                SolEled.Visible = Val(processingdata.Substring(1, 3))
                                sole = Val(processingdata.Substring(1, 3))

                                SolFled.Visible = Val(processingdata.Substring(4, 3))
                                solf = Val(processingdata.Substring(4, 3))

                                SolGled.Visible = Val(processingdata.Substring(7, 3))
                                solg = Val(processingdata.Substring(7, 3))

                                ' LabelX, LabelY and LabelZ show three 4-digit fields from 16 to
                                ' 27, without the G scaling that the R message applies.
                                LabelX.Text = Val(processingdata.Substring(16, 4))
                                LabelY.Text = Val(processingdata.Substring(20, 4))
                                LabelZ.Text = Val(processingdata.Substring(24, 4))


                            End If

                        End If

                    Catch e As OverflowException
                        ' The payload is logged after its frame has already been removed from
                        ' receivedData.
                        RTBStatus.AppendText("Serial port data error - Overflow Exception" & vbNewLine)
                        ' These lines go to RTBStatus, not ReceivedRTB, so they appear even when
                        ' CheckBoxData is unchecked.
                        RTBStatus.AppendText("DATA = " & processingdata & vbNewLine)

                        processingdata = 0

                    Catch e As InvalidCastException
                        ' This exception comes from the CDbl and CInt conversions used for serial
                        ' numbers, frequencies, currents, battery voltage and axis readings when
                        ' their text is not numeric.
                        RTBStatus.AppendText("Serial port data error - Invalid Cast Exception" & vbNewLine)
                        RTBStatus.AppendText("DATA = " & processingdata & vbNewLine)

                    End Try


                End If
            End If

        End While


        ' The result carries no information: every path returns False.
        Return False

    End Function

End Class
