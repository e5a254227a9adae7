' Fills the chunk information dialog's tabs from the shared g_Chunk object, copying one group of
' parsed fields per Show method into text boxes and list entries. Each Show method reads g_Chunk
' directly and takes no arguments, so g_Chunk must hold the chunk to display before any of them
' runs. ClearTextBoxes empties the text boxes on the list, bext, cart and umid tabs before new
' data is shown, and EnableUmidControls greys out or re-enables the umid tab. Small helpers format
' the raw values: packed four-byte tags become text, numbers show in decimal and hex, and sample
' counts become times.
Imports System.Text

Partial Public Class ChunkInfoDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only TextBox and Label controls that sit directly on the umid tab are switched; other
    ''' control types and controls nested inside containers keep their enabled state.
    ''' </summary>
    Private Sub EnableUmidControls(ByVal value As Boolean)
        For Each ctl As Control In TabPageUmid.Controls
            If TypeOf ctl Is TextBox Then
                Dim textBox As TextBox = DirectCast(ctl, TextBox)
                textBox.Enabled = value
            End If
        Next
        For Each ctl As Control In TabPageUmid.Controls
            If TypeOf ctl Is Label Then
                Dim label As Label = DirectCast(ctl, Label)
                label.Enabled = value
            End If
        Next
    End Sub

    ''' <summary>
    ''' Empties only TextBox controls that are direct children of these four tab pages; labels keep
    ''' their text, and boxes nested inside containers on those pages are not reached.
    ''' </summary>
    Private Sub ClearTextBoxes()

        For Each ctl As Control In TabPageList.Controls
            If TypeOf ctl Is TextBox Then
                Dim textBox As TextBox = DirectCast(ctl, TextBox)
                textBox.Text = ""
            End If
        Next

        For Each ctl As Control In TabPageBext.Controls
            If TypeOf ctl Is TextBox Then
                Dim textBox As TextBox = DirectCast(ctl, TextBox)
                textBox.Text = ""
            End If
        Next

        For Each ctl As Control In TabPageCart.Controls
            If TypeOf ctl Is TextBox Then
                Dim textBox As TextBox = DirectCast(ctl, TextBox)
                textBox.Text = ""
            End If
        Next

        For Each ctl As Control In TabPageUmid.Controls
            If TypeOf ctl Is TextBox Then
                Dim textBox As TextBox = DirectCast(ctl, TextBox)
                textBox.Text = ""
            End If
        Next

        ' The post timer list is not a TextBox, so it needs its own clear; ShowCartData also
        ' clears it before refilling.
        ListBoxCartPostTimer.Items.Clear()

    End Sub

    ''' <summary>
    ''' Each bext field is copied as is except the two time reference halves, shown by ToDecAndHex
    ''' in decimal and hex, and the version, padded to four digits so that 1 shows as 0001.
    ''' </summary>
    Private Sub ShowBextData()

        ' g_Chunk is read once into a local, so every field below comes from the same object.
        Dim info As ChunkInfo = g_Chunk

        ' Bext Description  
        TextBoxBextDescription.Text = info.BextDescription

        ' Bext Originator  
        TextBoxBextOriginator.Text = info.BextOriginator

        ' Bext Originator Reference  
        TextBoxBextOriginatorReference.Text = info.BextOriginatorReference

        ' Bext origination Date  
        TextBoxBextOriginationDate.Text = info.BextOriginationDate

        ' Bext origination Time  
        TextBoxBextOriginationTime.Text = info.BextOriginationTime

        ' Bext Time Reference Low  
        TextBoxBextTimeReferenceLow.Text = ToDecAndHex(info.BextTimeReferenceLow)

        ' Bext Time Reference High  
        TextBoxBextTimeReferenceHigh.Text = ToDecAndHex(info.BextTimeReferenceHigh)

        ' Bext Version  
        TextBoxBextVersion.Text = info.BextVersion.ToString("0000")

        ' Bext Coding History  
        TextBoxBextCodingHistory.Text = info.BextCodingHistory

    End Sub

    ''' <summary>
    ''' CartVersion must have at least two characters, since its first two and last two are joined
    ''' with a dot: "0101" shows as "01.01". The level reference uses the ###,##0 pattern, so -12000
    ''' shows as -12,000 with the culture's group separator.
    ''' </summary>
    Private Sub ShowCartData()

        Dim info As ChunkInfo = g_Chunk

        ' Cart Version
        TextBoxCartVersion.Text = info.CartVersion.Substring(0, 2) & "." & _
            info.CartVersion.Substring(info.CartVersion.Length - 2, 2)

        ' Cart Title 
        TextBoxCartTitle.Text = info.CartTitle

        ' Cart Artist
        TextBoxCartArtist.Text = info.CartArtist

        ' Cart Cut ID
        TextBoxCartCutNum.Text = info.CartCutNum

        ' Cart Client ID 
        TextBoxCartClientID.Text = info.CartClientId

        ' Cart Category
        TextBoxCartCategory.Text = info.CartCategory

        ' Cart Classification
        TextBoxCartClassification.Text = info.CartClassification

        ' Cart Out Cue
        TextBoxCartOutCue.Text = info.CartOutCue

        ' Cart Start Date
        TextBoxCartStartDate.Text = info.CartStartDate

        ' Cart Start Time
        TextBoxCartStartTime.Text = info.CartStartTime

        ' Cart End Date
        TextBoxCartEndDate.Text = info.CartEndDate

        ' Cart End Time
        TextBoxCartEndTime.Text = info.CartEndTime

        ' Cart Producer App ID
        TextBoxCartProducerAppID.Text = info.CartProducerAppId

        ' Cart Producer App Version
        TextBoxCartProducerAppVersion.Text = info.CartProducerAppVersion

        ' Cart User Defined
        TextBoxCartUserDefined.Text = info.CartUserDefined

        ' Cart Level Reference
        TextBoxCartReferenceLevel.Text = info.CartLevelReference.ToString("###,##0")

        ' Cart Post Timer Usage And Value
        ListBoxCartPostTimer.Items.Clear()

        ' Cart Url  
        TextBoxCartUrl.Text = info.CartUrl

        ' The loop body runs before the test, so exactly eight entries, numbered 0 through 7, are
        ' added; CartPostTimerUsage and CartPostTimerValue must each hold at least eight items.
        Dim count As Integer = 0
        Do
            ' Each entry pairs the usage tag as four characters with its value as a time at
            ' SamplesPerSec; the CInt conversions select the Integer overload of FormatTimeCode.
            ListBoxCartPostTimer.Items.Add(count.ToString("0") & _
                ": " & _
                RiffTagToText(CInt(info.CartPostTimerUsage.Item(count))) & _
                "  " & _
                FormatTimeCode(CInt(info.CartPostTimerValue.Item(count)), CInt(info.SamplesPerSec)))
            count = count + 1
        Loop While count < 8

        ' Cart Tag Text 
        TextBoxCartTagText.Text = info.CartTagText


    End Sub

    ''' <summary>
    ''' Copies the umid fields straight through; only the length is formatted, and the 0 pattern
    ''' gives plain digits with no group separator.
    ''' </summary>
    Private Sub ShowUmidData()

        Dim info As ChunkInfo = g_Chunk

        ' Umid Universal Label  
        TextBoxUmidUniversalLabel.Text = info.UmidUniversalLabel

        ' Umid Length  
        TextBoxUmidLength.Text = info.UmidLength.ToString("0")

        ' Umid Instance Number  
        TextBoxUmidInstanceNumber.Text = info.UmidInstanceNumber

        ' Umid Material Number  
        TextBoxUmidMaterialNumber.Text = info.UmidMaterialNumber

        ' Umid Time/Date Code  
        TextBoxUmidTimeDate.Text = info.UmidTimeDate

        ' Umid Spatial Coordinates  
        TextBoxUmidSpatialCoordinates.Text = info.UmidSpatialCoordinates

        ' Umid Country Code  
        TextBoxUmidCountryCode.Text = info.UmidCountryCode

        ' Umid Organization Code  
        TextBoxUmidOrganizationCode.Text = info.UmidOrganizationCode

        ' Umid User Code  
        TextBoxUmidUserCode.Text = info.UmidUserCode


    End Sub

    ''' <summary>
    ''' Copies the INFO list fields into the wave tab; several boxes carry different names from the
    ''' fields they show, such as WaveTechnician into the digitizers box and WaveSourceForm into the
    ''' digitation source box.
    ''' </summary>
    Private Sub ShowINFOData()

        Dim info As ChunkInfo = g_Chunk

        ' Riff ArchivalLocation  
        TextBoxWaveArchivalLocation.Text = info.WaveArchivalLocation


        ' Riff OriginalArtist  
        TextBoxWaveOriginalArtist.Text = info.WaveArtist


        ' Riff Comments  
        TextBoxWaveComments.Text = info.WaveComments


        ' Riff Comissioned  
        TextBoxWaveCommissioned.Text = info.WaveComissioned


        ' Riff Copyright  
        TextBoxWaveCopyright.Text = info.WaveCopyright


        ' Riff CreationDate  
        TextBoxWaveCreationDate.Text = info.WaveCreationDate


        ' Riff Engineer  
        TextBoxWaveEngineers.Text = info.WaveEngineer


        ' Riff Genre  
        TextBoxWaveGenre.Text = info.WaveGenre

        ' Riff Product
        TextBoxWaveProductAlbum.Text = info.WaveProduct

        ' Riff Software
        TextBoxWaveSoftwarePackage.Text = info.WaveSoftware

        ' Riff Source
        TextBoxWaveSourceSupplier.Text = info.WaveSource

        ' Riff SourceForm
        TextBoxWaveDigitationSource.Text = info.WaveSourceForm

        ' Riff Subject
        TextBoxWaveSubject.Text = info.WaveSubject

        ' Riff Technician
        TextBoxWaveDigitizers.Text = info.WaveTechnician

        ' Riff Name
        TextBoxWaveName.Text = info.WaveName

        ' Riff Track
        TextBoxWaveTrack.Text = info.WaveTrack

        ' Riff Keywords
        TextBoxWaveKeywords.Text = info.WaveKeywords

        ' Riff Medium 
        TextBoxWaveOriginalMedium.Text = info.WaveMedium

        ' When no DISP chunk exists the display title box is left unchanged, so it keeps whatever
        ' text it held before this call.
        If g_Chunk.DispExists = True Then

            ' Display title from the DISP chunk
            TextBoxWaveDisplayTitle.Text = g_Chunk.DispDescription

        End If


    End Sub

    ''' <summary>
    ''' Reads the four bytes from lowest to highest, so the first character comes from the low byte:
    ''' &amp;H20444E45 gives "END ". Zero and tab print as spaces and other control codes as ?, so
    ''' the result always has four characters.
    ''' </summary>
    Private Function RiffTagToText(ByVal tag As Integer) As String

        Dim strBuild As New StringBuilder()
        Dim valu As Integer

        For count = 1 To 4
            valu = tag And &HFF

            Dim letter As String
            Select Case valu
                Case 0, &H9
                    letter = " "
                Case Is < &H20
                    letter = "?"
                Case Else
                    letter = Chr(valu)
            End Select

            strBuild.Append(letter)
            ' The shift carries the sign bit in from the left for negative tags, but only four
            ' bytes are read, so those extra bits are never used.
            tag = tag >> 8
        Next

        Return (strBuild.ToString)

    End Function

    ''' <summary>
    ''' Every overload shows the decimal value with group separators, then the hex value padded to
    ''' at least two digits: 4660 gives "4,660 / 0x1234" and 5 gives "5 / 0x05".
    ''' </summary>
    Private Function ToDecAndHex(ByVal value As Byte) As String
        Return value.ToString("###,##0") & " / 0x" & value.ToString("X2")
    End Function

    ''' <summary>
    ''' A negative value prints its two's complement at the type's width in the hex part, so -1 as a
    ''' Short shows "-1 / 0xFFFF".
    ''' </summary>
    Private Function ToDecAndHex(ByVal value As Short) As String
        Return value.ToString("###,##0") & " / 0x" & value.ToString("X2")
    End Function

    <CLSCompliant(False)> _
    Private Function ToDecAndHex(ByVal value As UShort) As String
        Return value.ToString("###,##0") & " / 0x" & value.ToString("X2")
    End Function

    Private Function ToDecAndHex(ByVal value As Integer) As String
        Return value.ToString("###,##0") & " / 0x" & value.ToString("X2")
    End Function

    <CLSCompliant(False)> _
    Private Function ToDecAndHex(ByVal value As UInteger) As String
        Return value.ToString("###,##0") & " / 0x" & value.ToString("X2")
    End Function

    Private Function ToDecAndHex(ByVal value As Long) As String
        Return value.ToString("###,##0") & " / 0x" & value.ToString("X2")
    End Function

    <CLSCompliant(False)> _
    Private Function ToDecAndHex(ByVal value As ULong) As String
        Return value.ToString("###,##0") & " / 0x" & value.ToString("X2")
    End Function

    ''' <summary>
    ''' value is a sample count and srate the samples per second; the result is
    ''' hours:minutes:seconds.hundredths. For 4,410,441 samples at 44,100 the whole seconds are 100
    ''' and the remainder 441, giving 00:01:40.01.
    ''' </summary>
    Private Function FormatTimeCode(ByVal value As Integer, ByVal srate As Integer) As String

        ' &HFFFFFFFF is an Integer literal equal to -1 in Visual Basic, so only -1 is reported as
        ' unset.
        If value = &HFFFFFFFF Then Return "unset"

        Dim timeCode As String

        Try

            Dim totalSeconds As Integer = value \ srate
            ' The samples left over below one whole second, scaled to hundredths further down.
            Dim totalFrames As Integer = value Mod srate
            ' Hours are not wrapped at 24, so a long count can show more than two hour digits.
            Dim hours As Integer = totalSeconds \ 3600
            totalSeconds = totalSeconds Mod 3600
            Dim minutes As Integer = totalSeconds \ 60
            totalSeconds = totalSeconds Mod 60
            ' Multiplying before dividing keeps the precision, and the division truncates, so a
            ' remainder of 0.999 seconds shows as 99.
            totalFrames = (totalFrames * 100) \ srate
            timeCode = hours.ToString("00") & ":" & minutes.ToString("00") & ":" & totalSeconds.ToString("00") & "." & totalFrames.ToString("00")

        Catch dbz As DivideByZeroException
            ' A zero srate raises DivideByZeroException at the first division, and the hundredths
            ' product can exceed Integer range for a very large srate; either case yields an empty
            ' string.
            timeCode = ""
        Catch oe As OverflowException
            timeCode = ""
        End Try

        Return timeCode

    End Function

    <CLSCompliant(False)> _
    Private Function FormatTimeCode(ByVal value As UInteger, ByVal srate As UInteger) As String

        ' For UInteger the all-ones sentinel is the largest value, 4,294,967,295.
        If value = &HFFFFFFFFUI Then Return "unset"

        Dim timeCode As String

        Try

            Dim totalSeconds As UInteger = value \ srate
            Dim totalFrames As UInteger = value Mod srate
            Dim hours As UInteger = totalSeconds \ 3600UL
            totalSeconds = totalSeconds Mod 3600UL
            Dim minutes As UInteger = totalSeconds \ 60UL
            totalSeconds = totalSeconds Mod 60UL
            ' The ULong literal makes the product ULong, so multiplying any UInteger remainder by
            ' 100 fits before the division.
            totalFrames = (totalFrames * 100UL) \ srate

            timeCode = hours.ToString("00") & ":" & _
                minutes.ToString("00") & ":" & _
                totalSeconds.ToString("00") & "." & _
                totalFrames.ToString("00")

        Catch dbz As DivideByZeroException
            ' A zero srate raises DivideByZeroException at the first division and ends here with
            ' an empty result.
            timeCode = ""
        Catch oe As OverflowException
            timeCode = ""
        End Try

        Return timeCode

    End Function


End Class
