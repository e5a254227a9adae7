Imports System.IO
Imports System.Text
Imports System.Collections.ObjectModel
Imports System.CLSCompliantAttribute

''' -----------------------------------------------------------------------------
''' Project	 : Virtual Cart Machine Wave Editor
''' Class	 : clsChunkInfo
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' Get info about the chunk structures of a wave file.
''' </summary>
''' <remarks>
''' </remarks>
Partial Public Class ChunkInfo
    Inherits System.Object

    Implements IDisposable

    ' Constructor for chunkinfo.
    Public Sub New()

        ' This gives every structure its tag and buffers before any file is opened, so properties
        ' return blank values instead of throwing.
        _Riff.Initialize()                  ' Initialize riff type structure to null values.

    End Sub

    ' Release unmanaged resources and bypass finalization.
    Public Sub Dispose() Implements IDisposable.Dispose

        ' This runs the same closing as CloseFile. Disposing with False closes nothing.
        Dispose(True)
        GC.SuppressFinalize(True)

    End Sub

    ' Close instance of binary reader and the filestream if they have been opened and 
    ' their resources have not been freed.
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)

        If disposing Then

            ' Close instance of binary reader if it has not already been closed.
            If Not _Reader Is Nothing Then
                _Reader.Close()
            End If
            ' Close instance of filestream if it has not already been closed.
            If Not _Stream Is Nothing Then
                _Stream.Close()
            End If

        End If

    End Sub

#Region " File Properties "

    ''' <summary>
    ''' This is True only after AnalyzeFile matched the RIFF tag in the first four bytes. OpenFile
    ''' resets it to False.
    ''' </summary>
    Public ReadOnly Property RiffHeaderPresent() As Boolean
        Get
            Return _RiffHeaderPresent
        End Get
    End Property

    ''' <summary>
    ''' This can only become True after the RIFF tag matched, because the scan returns before
    ''' reading the WAVE tag otherwise.
    ''' </summary>
    Public ReadOnly Property WaveHeaderPresent() As Boolean
        Get
            Return _WaveHeaderPresent
        End Get
    End Property

    'RiffFileSize minus 8. Since RiffHeader is first 8 bytes of file and size 0 = total size in bytes minus 8 bytes.
    <CLSCompliant(False)> _
    Public ReadOnly Property RiffFileSize() As UInt32
        Get
            ' The value is used as read, with no check against the stream length. For example, a
            ' 1,000,044-byte file normally stores 1,000,036.
            Return _RiffFileSize
        End Get
    End Property

    ' Total number of recognized and valid chunks in the wave file.
    Public ReadOnly Property ChunkCount() As Integer
        Get
            ' This counts recognised chunks whose reader succeeded, plus unknown chunks with valid
            ' ids. The RIFF header itself is not counted.
            Return _Riff.chunkCount
        End Get
    End Property
    'The number of chunks found after the data chunk.
    Public ReadOnly Property EndChunkCount() As Integer
        Get
            ' This counts chunks recorded after a complete data chunk. It stays zero when the data
            ' chunk is missing or runs past the stream.
            Return _EndChunkCount
        End Get
    End Property
    'List of chunks that are present in file.
    Public ReadOnly Property ChunkName() As Collection(Of String)
        Get
            ' Names are the four-character ids, so the format chunk appears as "fmt " with its
            ' trailing space.
            Return _ChunkName
        End Get
    End Property
    'List of the position of chunks from the top of the file. This can be used to index a chunk and it's
    'size. 
    Public ReadOnly Property ChunkPosition() As Collection(Of Long)
        Get
            ' Entries are body offsets, 8 bytes past each id. ChunkName, ChunkPosition and
            ' ChunkSize are appended in step, so one index names the same chunk in all three.
            Return _ChunkPosition
        End Get
    End Property
    'List of the size of the chunks. This can be used to determine the absolute end of the chunk
    'from the top of the file including padding.
    <CLSCompliant(False)> _
    Public ReadOnly Property ChunkSize() As Collection(Of UInt32)
        Get
            ' The size excludes the header and the pad byte, so the next header is at position +
            ' size + (size Mod 2). For example, position 36 with size 25 gives 62.
            Return _ChunkSize
        End Get
    End Property

    Public ReadOnly Property FileReadError() As Boolean
        Get
            Return _FileReadError
        End Get
    End Property

    ''' <summary>
    ''' This is set only when a fmt chunk fails to read and declares fewer than 16 bytes.
    ''' </summary>
    Public ReadOnly Property CorruptWaveFile() As Boolean
        Get
            Return _CorruptWaveFile
        End Get
    End Property

    ''' <summary>
    ''' Each Exists flag is set only when that chunk's reader succeeded. OpenFile clears them all.
    ''' </summary>
    Public ReadOnly Property FmtExists() As Boolean
        Get
            Return _FmtExists
        End Get
    End Property

    Public ReadOnly Property FactExists() As Boolean
        Get
            Return _FactExists
        End Get
    End Property

    Public ReadOnly Property DataExists() As Boolean
        Get
            Return _DataExists
        End Get
    End Property

    Public ReadOnly Property BextExists() As Boolean
        Get
            Return _BextExists
        End Get
    End Property

    Public ReadOnly Property CartExists() As Boolean
        Get
            Return _CartExists
        End Get
    End Property

    Public ReadOnly Property MextExists() As Boolean
        Get
            Return _MextExists
        End Get
    End Property

    Public ReadOnly Property UmidExists() As Boolean
        Get
            Return _UmidExists
        End Get
    End Property

    Public ReadOnly Property DispExists() As Boolean
        Get
            Return _DispExists
        End Get
    End Property

    Public ReadOnly Property ListExists() As Boolean
        Get
            Return _ListExists
        End Get
    End Property

#End Region

#Region " Wave Format Get Properties "

    ''' <summary>
    ''' Format values stay zero until a fmt chunk is parsed, because Initialize zeroes every format
    ''' structure.
    ''' </summary>
    <CLSCompliant(False)> _
    Public ReadOnly Property FormatTag() As UInt16
        Get
            Return _Riff.waveEx.wFormatTag
        End Get
    End Property

    <CLSCompliant(False)> _
    Public ReadOnly Property Channels() As UInt16
        Get
            Return _Riff.waveEx.nChannels
        End Get
    End Property

    <CLSCompliant(False)> _
    Public ReadOnly Property SamplesPerSec() As UInt32
        Get
            Return _Riff.waveEx.nSamplesPerSec
        End Get
    End Property

    <CLSCompliant(False)> _
    Public ReadOnly Property AvgBytesPerSec() As UInt32
        Get
            Return _Riff.waveEx.nAvgBytesPerSec
        End Get
    End Property

    <CLSCompliant(False)> _
    Public ReadOnly Property BlockAlign() As UInt16
        Get
            Return _Riff.waveEx.nBlockAlign
        End Get
    End Property

    <CLSCompliant(False)> _
    Public ReadOnly Property BitsPerSample() As UInt16
        Get
            Return _Riff.waveEx.wBitsPerSample
        End Get
    End Property

    <CLSCompliant(False)> _
    Public ReadOnly Property CBSize() As UInt16
        Get
            Return _Riff.waveEx.cbSize
        End Get
    End Property

    ''' <summary>
    ''' The extensible fields stay zero, or Guid.Empty, unless filled from an extensible format
    ''' block.
    ''' </summary>
    <CLSCompliant(False)> _
    Public ReadOnly Property ExtValidBitsPerSample() As UInt16
        Get
            Return _Riff.waveExt.wValidBitsPerSample
        End Get
    End Property

    <CLSCompliant(False)> _
    Public ReadOnly Property ExtChannelMask() As UInt32
        Get
            Return _Riff.waveExt.dwChannelMask
        End Get
    End Property

    Public ReadOnly Property ExtSubFormat() As Guid
        Get
            Return _Riff.waveExt.SubFormat
        End Get
    End Property

    ''' <summary>
    ''' fwHeadLayer is a bit field: 1, 2 and 4 select layers 1 to 3, so 4 gives "Layer 3". Any other
    ''' value, including a combination of bits, gives "".
    ''' </summary>
    Public ReadOnly Property Mpeg1Layer() As String
        Get
            Select Case _Riff.mpeg1.fwHeadLayer
                Case ACM_MPEG_LAYER1
                    Return "Layer1"
                Case ACM_MPEG_LAYER2
                    Return "Layer 2 "
                Case ACM_MPEG_LAYER3
                    Return "Layer 3"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    <CLSCompliant(False)> _
    Public ReadOnly Property Mpeg1BitRate() As UInt32
        Get
            Return _Riff.mpeg1.dwHeadBitrate
        End Get
    End Property

    ''' <summary>
    ''' Mode values are single bits 1, 2, 4 and 8. A combination such as 3 gives "".
    ''' </summary>
    Public ReadOnly Property Mpeg1Mode() As String
        Get
            Select Case _Riff.mpeg1.fwHeadMode
                Case ACM_MPEG_STEREO
                    Return "Stereo"
                Case ACM_MPEG_JOINTSTEREO
                    Return "Joint stereo"
                Case ACM_MPEG_DUALCHANNEL
                    Return "Dual channel"
                Case ACM_MPEG_SINGLECHANNEL
                    Return "Single channel"
                Case Else
                    Return ""
            End Select
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property Mpeg1ModeExt() As UInt16
        Get
            'No values are associated with this member so it remains a number.
            Return _Riff.mpeg1.fwHeadModeExt
        End Get
    End Property

    ''' <summary>
    ''' Only 1 to 4 are named, so 0 or any higher value gives "".
    ''' </summary>
    Public ReadOnly Property Mpeg1Emphasis() As String
        Get
            Select Case _Riff.mpeg1.wHeadEmphasis
                Case ACM_MPEG_NOEMPHASIS
                    Return "None"
                Case ACM_MPEG_5015EMPHASIS
                    Return "50/15 ms emphasis"
                Case ACM_MPEG_RESERVEDEMPHASIS
                    Return "Reserved"
                Case ACM_MPEG_CCITJ17EMPHASIS
                    Return "CCITT J.17"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Public ReadOnly Property Mpeg1Flags() As String
        Get
            Select Case _Riff.mpeg1.fwHeadFlags
                Case 0
                    Return "None"
                Case ACM_MPEG_PRIVATEBIT
                    Return "Private bit."
                Case ACM_MPEG_COPYRIGHT
                    Return "Copyright bit."
                Case ACM_MPEG_ORIGINALHOME
                    Return "Original/home bit."
                Case ACM_MPEG_PROTECTIONBIT
                    Return "Protection bit, insert a 16-bit error protection code into each frame."
                Case ACM_MPEG_ID_MPEG1
                    Return "ID bit defines stream as an MPEG-1 audio stream."
                Case Else
                    Return ("More than one bit set. Value is " & _Riff.mpeg1.fwHeadFlags.ToString & ".")
            End Select
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property Mpeg1PtsLow() As UInt32
        Get
            'These seem to be numbers that don't have specific values so remain as numbers.
            Return _Riff.mpeg1.dwPTSLow
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property Mpeg1PtsHigh() As UInt32
        Get
            'These seem to be numbers that don't have specific values so remain as numbers.
            Return _Riff.mpeg1.dwPTSHigh
        End Get
    End Property

    ''' <summary>
    ''' Values 0 to 3 are named, and any other wID gives "".
    ''' </summary>
    Public ReadOnly Property Mpeg3Id() As String
        Get
            Select Case _Riff.mpeg3.wID
                Case MPEGLAYER3_ID_UNKNOWN
                    Return "Unknown"
                Case MPEGLAYER3_ID_MPEG
                    Return "MPEG"
                Case MPEGLAYER3_ID_CONSTANTFRAMESIZE
                    Return "Constant Frame Size"
                Case 3
                    Return "MPEG Constant Frame Size"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Only 0, 1 and 2 are named, and any other fdwFlags value gives "".
    ''' </summary>
    Public ReadOnly Property Mpeg3Flags() As String
        Get
            Select Case _Riff.mpeg3.fdwFlags
                Case MPEGLAYER3_FLAG_PADDING_ISO : Return "Padding ISO"
                Case MPEGLAYER3_FLAG_PADDING_ON : Return "Padding On"
                Case MPEGLAYER3_FLAG_PADDING_OFF : Return "Padding Off"
                Case Else
                    Return ""
            End Select
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property Mpeg3BlockSize() As UInt16
        Get
            Return _Riff.mpeg3.nBlockSize
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property Mpeg3FramesPerBlock() As UInt16
        Get
            Return _Riff.mpeg3.nFramesPerBlock
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property Mpeg3CodecDelay() As UInt16
        Get
            'Currently, this member is always set to 1393.
            Return _Riff.mpeg3.nCodecDelay
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property MSAud1SamplesPerBlock() As UInt16
        Get
            Return _Riff.msAud1.wSamplesPerBlock
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property MSAud1EncodeOptions() As UInt16
        Get
            Return _Riff.msAud1.wEncodeOptions
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property WMAud2SamplesPerBlock() As UInt32
        Get
            Return _Riff.wmAud2.dwSamplesPerBlock
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property WMAud2EncodeOptions() As UInt16
        Get
            Return _Riff.wmAud2.wEncodeOptions
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property WMAud2SuperBlockAlign() As UInt32
        Get
            Return _Riff.wmAud2.dwSuperBlockAlign
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property WMAud3ValidBitsPerSample() As UInt16
        Get
            Return _Riff.wmAud3.wValidBitsPerSample
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property WMAud3ChannelMask() As UInt32
        Get
            Return _Riff.wmAud3.dwChannelMask
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property WMAud3Reserved1() As UInt32
        Get
            Return _Riff.wmAud3.dwReserved1
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property WMAud3Reserved2() As UInt32
        Get
            Return _Riff.wmAud3.dwReserved2
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property WMAud3EncodeOptions() As UInt16
        Get
            Return _Riff.wmAud3.wEncodeOptions
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property WMAud3Reserved3() As UInt16
        Get
            Return _Riff.wmAud3.wReserved3
        End Get
    End Property

#End Region

#Region " Data Get Properties "

    <CLSCompliant(False)> _
    Public ReadOnly Property DataSize() As UInt32
        Get
            Return _Riff.data.Size
        End Get
    End Property

#End Region

#Region " Wave Bext Properties "

    Private Const DATE_SIZE As Int32 = 10
    Private Const TIME_SIZE As Int32 = 8
    Private Const BEXT_DESCRIPTION_SIZE As Int32 = 256
    Private Const BEXT_ORIGINATOR_SIZE As Int32 = 32
    Private Const BEXT_ORIGINATOR_REFERENCE_SIZE As Int32 = 32
    Private Const BEXT_ORIGINATION_DATE_SIZE As Int32 = 10
    Private Const BEXT_ORIGINATION_TIME_SIZE As Int32 = 8
    Private Const BEXT_RESERVED_SIZE As Int32 = 190
    'Info about this chunk without the coding history. It's size is 602 bytes.
    Private Const BEXT_BASE_SIZE As Int32 = 602

    Private _BextDescription As String
    Private _BextOriginator As String
    Private _BextOriginatorReference As String
    Private _BextOriginationDate As String
    Private _BextOriginationTime As String
    Private _BextUmidUniversalLabel As String
    Private _BextUmidInstanceNumber As String
    Private _BextUmidMaterialNumber As String
    Private _BextUmidTimeDate As String
    Private _BextUmidSpatialCoordinates As String
    Private _BextUmidCountryCode As String
    Private _BextUmidOrganizationCode As String
    Private _BextUmidUserCode As String
    Private _BextCodingHistory As String

    ''' <summary>
    ''' Each Bext text getter returns the whole fixed field, including trailing null padding, e.g.
    ''' 256 characters for Description. Each setter accepts up to the field size and pads with
    ''' Chr(0) to exactly that size. For example, "News" becomes 4 characters plus 252 nulls. Longer
    ''' text throws ArgumentException and leaves the field unchanged.
    ''' </summary>
    Public Property BextDescription() As String
        Get
            _BextDescription = New String(_Riff.bext.Description)
            Return _BextDescription
        End Get
        Set(ByVal Value As String)
            If Value.Length <= BEXT_DESCRIPTION_SIZE Then
                _BextDescription = Value
                _Riff.bext.Description = Value.PadRight(BEXT_DESCRIPTION_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextDescription", Value)
            End If
        End Set
    End Property

    Public Property BextOriginator() As String
        Get
            _BextOriginator = New String(_Riff.bext.Originator)
            Return _BextOriginator
        End Get
        Set(ByVal Value As String)
            If Value.Length <= BEXT_ORIGINATOR_SIZE Then
                _BextOriginator = Value
                _Riff.bext.Originator = Value.PadRight(BEXT_ORIGINATOR_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextOriginator", Value)
            End If
        End Set
    End Property

    Public Property BextOriginatorReference() As String
        Get
            _BextOriginatorReference = New String(_Riff.bext.OriginatorReference)
            Return _BextOriginatorReference
        End Get
        Set(ByVal Value As String)
            If Value.Length <= BEXT_ORIGINATOR_REFERENCE_SIZE Then
                _BextOriginatorReference = Value
                _Riff.bext.OriginatorReference = Value.PadRight(BEXT_ORIGINATOR_REFERENCE_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextOriginatorReference", Value)
            End If
        End Set
    End Property

    Public Property BextOriginationDate() As String
        Get
            _BextOriginationDate = New String(_Riff.bext.OriginationDate)
            Return _BextOriginationDate
        End Get
        Set(ByVal Value As String)
            If Value.Length <= BEXT_ORIGINATION_DATE_SIZE Then
                _BextOriginationDate = Value
                _Riff.bext.OriginationDate = Value.PadRight(BEXT_ORIGINATION_DATE_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextOriginationDate", Value)
            End If
        End Set
    End Property

    Public Property BextOriginationTime() As String
        Get
            _BextOriginationTime = New String(_Riff.bext.OriginationTime)
            Return _BextOriginationTime
        End Get
        Set(ByVal Value As String)
            If Value.Length <= BEXT_ORIGINATION_TIME_SIZE Then
                _BextOriginationTime = Value
                _Riff.bext.OriginationTime = Value.PadRight(BEXT_ORIGINATION_TIME_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextOriginationTime", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The full time reference is High * 2^32 + Low. For example, one hour after midnight at 48000
    ''' Hz is 172,800,000, so Low holds 172,800,000 and High holds 0. A whole day at 48000 Hz is
    ''' 4,147,200,000, which still fits below 4,294,967,296. At 96000 Hz the end of day,
    ''' 8,294,400,000, needs High = 1 and Low = 3,999,432,704.
    ''' </summary>
    <CLSCompliant(False)> _
    Public Property BextTimeReferenceLow() As UInt32
        Get
            Return _Riff.bext.TimeReferenceLow
        End Get
        Set(ByVal Value As UInt32)
            _Riff.bext.TimeReferenceLow = Value
        End Set
    End Property
    <CLSCompliant(False)> _
    Public Property BextTimeReferenceHigh() As UInt32
        Get
            Return _Riff.bext.TimeReferenceHigh
        End Get
        Set(ByVal Value As UInt32)
            _Riff.bext.TimeReferenceHigh = Value
        End Set
    End Property
    'Determines version of contents.
    Public Property BextVersion() As Byte
        Get
            Return _Riff.bext.Version
        End Get
        Set(ByVal Value As Byte)
            _Riff.bext.Version = Value
        End Set
    End Property
    'The following properties are for when version is 1.
    Public Property BextUmidUniversalLabel() As String
        Get
            _BextUmidUniversalLabel = New String(_Riff.umid.UniversalLabel)
            Return _BextUmidUniversalLabel
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_UNIVERSAL_LABEL_SIZE Then
                _BextUmidUniversalLabel = Value
                _Riff.umid.UniversalLabel = Value.PadRight(UMID_UNIVERSAL_LABEL_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextUmidUniversalLabel", Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Only &amp;H20 (32, basic) or &amp;H40 (64, extended) is accepted. Any other value throws and
    ''' leaves the stored length unchanged.
    ''' </summary>
    Public Property BextUmidLength() As Byte
        Get
            Return _Riff.umid.Length
        End Get
        Set(ByVal Value As Byte)
            'In version 1 UMID_LENGTH may be either Basic(32 bytes) or Extended(64 bytes).
            If Value = &H20 Or Value = &H40 Then
                _Riff.umid.Length = Value
            Else
                Throw New ArgumentException("Length must be either 32 for Basic UMID or 64 for Extended UMID", "value")
            End If
        End Set
    End Property

    Public Property BextUmidInstanceNumber() As String
        Get
            _BextUmidInstanceNumber = New String(_Riff.umid.InstanceNumber)
            Return _BextUmidInstanceNumber
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_INSTANCE_NUMBER_SIZE Then
                _BextUmidInstanceNumber = Value
                _Riff.umid.InstanceNumber = Value.PadRight(UMID_INSTANCE_NUMBER_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextUmidInstanceNumber", Value)
            End If
        End Set
    End Property

    Public Property BextUmidMaterialNumber() As String
        Get
            _BextUmidMaterialNumber = New String(_Riff.umid.MaterialNumber)
            Return _BextUmidMaterialNumber
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_MATERIAL_NUMBER_SIZE Then
                _BextUmidMaterialNumber = Value
                _Riff.umid.MaterialNumber = Value.PadRight(UMID_MATERIAL_NUMBER_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextUmidMaterialNumber", Value)
            End If
        End Set
    End Property

    Public Property BextUmidTimeDate() As String
        Get
            _BextUmidTimeDate = New String(_Riff.umid.TimeDate)
            Return _BextUmidTimeDate
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_TIME_DATE_SIZE Then
                _BextUmidTimeDate = Value
                _Riff.umid.TimeDate = Value.PadRight(UMID_TIME_DATE_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextUmidTimeDate", Value)
            End If
        End Set
    End Property

    Public Property BextUmidSpatialCoordinates() As String
        Get
            _BextUmidSpatialCoordinates = New String(_Riff.umid.SpatialCoordinates)
            Return _BextUmidSpatialCoordinates
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_SPATIAL_COORDINATES_SIZE Then
                _BextUmidSpatialCoordinates = Value
                _Riff.umid.SpatialCoordinates = Value.PadRight(UMID_SPATIAL_COORDINATES_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextUmidSpatialCoordinates", Value)
            End If
        End Set
    End Property

    Public Property BextUmidCountryCode() As String
        Get
            _BextUmidCountryCode = New String(_Riff.umid.CountryCode)
            Return _BextUmidCountryCode
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_COUNTRY_SIZE Then
                _BextUmidCountryCode = Value
                _Riff.umid.CountryCode = Value.PadRight(UMID_COUNTRY_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextUmidCountryCode", Value)
            End If
        End Set
    End Property

    Public Property BextUmidOrganizationCode() As String
        Get
            _BextUmidOrganizationCode = New String(_Riff.umid.OrganizationCode)
            Return _BextUmidOrganizationCode
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_ORGANIZATION_SIZE Then
                _BextUmidOrganizationCode = Value
                _Riff.umid.OrganizationCode = Value.PadRight(UMID_ORGANIZATION_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextUmidOrganizationCode", Value)
            End If
        End Set
    End Property

    Public Property BextUmidUserCode() As String
        Get
            _BextUmidUserCode = New String(_Riff.umid.UserCode)
            Return _BextUmidUserCode
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_USER_SIZE Then
                _BextUmidUserCode = Value
                _Riff.umid.UserCode = Value.PadRight(UMID_USER_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("BextUmidUserCode", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The array is stored as given, with no length check. The getter returns the stored array
    ''' itself, so changes the caller makes to it reach the chunk data.
    ''' </summary>
    Public Property BextReserved() As Byte()
        Get
            Return _Riff.bext.Reserved
        End Get
        Set(ByVal Value As Byte())
            _Riff.bext.Reserved = Value
        End Set
    End Property

    ''' <summary>
    ''' There is no length limit. Read from a file, the text holds every byte past BEXT_BASE_SIZE,
    ''' including any trailing nulls.
    ''' </summary>
    Public Property BextCodingHistory() As String
        Get
            _BextCodingHistory = _Riff.bext.CodingHistory
            Return _BextCodingHistory
        End Get
        Set(ByVal Value As String)
            _BextCodingHistory = Value
            _Riff.bext.CodingHistory = Value
        End Set
    End Property

#End Region

#Region " Wave Cart Properties "

    'Constants associated with cart chunk.
    Private Const CART_TIMERS As Int32 = 8
    Private Const CART_RESERVED_SIZE As Int32 = 276
    Private Const CART_STRING_SIZE As Int32 = 64
    Private Const CART_URL_SIZE As Int32 = 1024
    Private Const CART_VER_SIZE As Int32 = 4
    'Info about this chunk without tag text. It's size is 2048 bytes.
    Private Const CART_BASE_SIZE As Int32 = 2048

    Private _CartTitle As String
    Private _CartArtist As String
    Private _CartCutNum As String
    Private _CartClientId As String
    Private _CartCategory As String
    Private _CartClassification As String
    Private _CartOutCue As String
    Private _CartStartDate As String
    Private _CartStartTime As String
    Private _CartEndDate As String
    Private _CartEndTime As String
    Private _CartProducerAppId As String
    Private _CartProducerAppVersion As String
    Private _CartUserDefined As String
    Private _CartPostTimerUsage As New ArrayList(CART_TIMERS)
    Private _CartPostTimerValue As New ArrayList(CART_TIMERS)
    Private _CartUrl As String
    'Optional text that appears in INFO list after data chunk padded to word boundary.
    Private _CartTagText As String

    ''' <summary>
    ''' The version must be exactly 4 characters, e.g. "0101" for version 1.01, and is not padded.
    ''' Any other length throws.
    ''' </summary>
    Public Property CartVersion() As String
        Get
            Return New String(_Riff.cart.Version)
        End Get
        Set(ByVal Value As String)
            If Value.Length = CART_VER_SIZE Then
                _Riff.cart.Version = Value.ToCharArray
            Else
                Throw New System.ArgumentException("CartVersion must be exactly 4 characters.", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each cart text getter returns the whole 64-character field with its null padding. Each
    ''' setter pads to 64 with Chr(0), and longer text throws.
    ''' </summary>
    Public Property CartTitle() As String
        Get
            _CartTitle = New String(_Riff.cart.Title)
            Return _CartTitle
        End Get
        Set(ByVal Value As String)
            If Value.Length <= CART_STRING_SIZE Then
                _Riff.cart.Title = Value.PadRight(CART_STRING_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("CartTitle", Value)
            End If
        End Set
    End Property

    Public Property CartArtist() As String
        Get
            _CartArtist = New String(_Riff.cart.Artist)
            Return _CartArtist
        End Get
        Set(ByVal Value As String)
            If Value.Length <= CART_STRING_SIZE Then
                _Riff.cart.Artist = Value.PadRight(CART_STRING_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("CartArtist", Value)
            End If
        End Set
    End Property

    Public Property CartCutNum() As String
        Get
            _CartCutNum = New String(_Riff.cart.CutNum)
            Return _CartCutNum
        End Get
        Set(ByVal Value As String)
            If Value.Length <= CART_STRING_SIZE Then
                _Riff.cart.CutNum = Value.PadRight(CART_STRING_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("CartCutNum", Value)
            End If
        End Set
    End Property

    Public Property CartClientId() As String
        Get
            _CartClientId = New String(_Riff.cart.ClientId)
            Return _CartClientId
        End Get
        Set(ByVal Value As String)
            If Value.Length <= CART_STRING_SIZE Then
                _Riff.cart.ClientId = Value.PadRight(CART_STRING_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("CartClientId", Value)
            End If
        End Set
    End Property

    Public Property CartCategory() As String
        Get
            _CartCategory = New String(_Riff.cart.Category)
            Return _CartCategory
        End Get
        Set(ByVal Value As String)
            If Value.Length <= CART_STRING_SIZE Then
                _Riff.cart.Category = Value.PadRight(CART_STRING_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("CartCategory", Value)
            End If
        End Set
    End Property

    Public Property CartClassification() As String
        Get
            _CartClassification = New String(_Riff.cart.Classification)
            Return _CartClassification
        End Get
        Set(ByVal Value As String)
            If Value.Length <= CART_STRING_SIZE Then
                _Riff.cart.Classification = Value.PadRight(CART_STRING_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("CartClassification", Value)
            End If
        End Set
    End Property

    Public Property CartOutCue() As String
        Get
            _CartOutCue = New String(_Riff.cart.OutCue)
            Return _CartOutCue
        End Get
        Set(ByVal Value As String)
            If Value.Length <= CART_STRING_SIZE Then
                _Riff.cart.OutCue = Value.PadRight(CART_STRING_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("CartOutCue", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Dates must be exactly DATE_SIZE (10) characters and are not padded, so shorter text throws
    ''' just like longer text.
    ''' </summary>
    Public Property CartStartDate() As String
        Get
            _CartStartDate = New String(_Riff.cart.StartDate)
            Return _CartStartDate
        End Get
        Set(ByVal Value As String)
            If Value.Length = DATE_SIZE Then
                _Riff.cart.StartDate = Value.ToCharArray
            Else
                Throw New System.ArgumentException("CartStartDate", Value)
            End If
        End Set
    End Property

    Public Property CartStartTime() As String
        Get
            _CartStartTime = New String(_Riff.cart.StartTime)
            'If blank, set to beginning of day.
            If _CartStartTime = "" Then
                _CartStartTime = "00:00:00"
            End If
            Return _CartStartTime
        End Get
        Set(ByVal Value As String)
            ' Times must be exactly TIME_SIZE (8) characters, hh:mm:ss style, and are not padded.
            If Value.Length = TIME_SIZE Then
                _Riff.cart.StartTime = Value.ToCharArray
            Else
                Throw New System.ArgumentException("CartStartTime", Value)
            End If
        End Set
    End Property

    Public Property CartEndDate() As String
        Get
            _CartEndDate = New String(_Riff.cart.EndDate)
            Return _CartEndDate
        End Get
        Set(ByVal Value As String)
            If Value.Length = DATE_SIZE Then
                _Riff.cart.EndDate = Value.ToCharArray
            Else
                Throw New System.ArgumentException("CartEndDate", Value)
            End If
        End Set
    End Property

    Public Property CartEndTime() As String
        Get
            _CartEndTime = New String(_Riff.cart.EndTime)
            'If blank, set to end of day.
            If _CartEndTime = "" Then
                _CartEndTime = "23:59:59"
            End If
            Return _CartEndTime
        End Get
        Set(ByVal Value As String)
            If Value.Length = TIME_SIZE Then
                _Riff.cart.EndTime = Value.ToCharArray
            Else
                Throw New System.ArgumentException("CartEndTime", Value)
            End If
        End Set
    End Property

    Public Property CartProducerAppId() As String
        Get
            _CartProducerAppId = New String(_Riff.cart.ProducerAppId)
            Return _CartProducerAppId
        End Get
        Set(ByVal Value As String)
            If Value.Length <= CART_STRING_SIZE Then
                _Riff.cart.ProducerAppId = Value.PadRight(CART_STRING_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("CartProducerAppId", Value)
            End If
        End Set
    End Property

    Public Property CartProducerAppVersion() As String
        Get
            _CartProducerAppVersion = New String(_Riff.cart.ProducerAppVersion)
            Return _CartProducerAppVersion
        End Get
        Set(ByVal Value As String)
            If Value.Length <= CART_STRING_SIZE Then
                _Riff.cart.ProducerAppVersion = Value.PadRight(CART_STRING_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("CartProducerAppVersion", Value)
            End If
        End Set
    End Property

    Public Property CartUserDefined() As String
        Get
            _CartUserDefined = New String(_Riff.cart.UserDef)
            Return _CartUserDefined
        End Get
        Set(ByVal Value As String)
            If Value.Length <= CART_STRING_SIZE Then
                _Riff.cart.UserDef = Value.PadRight(CART_STRING_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("CartUserDefined", Value)
            End If
        End Set
    End Property

    <CLSCompliant(False)> _
    Public Property CartLevelReference() As UInt32
        Get
            Return _Riff.cart.dwLevelReference
        End Get
        Set(ByVal Value As UInt32)
            _Riff.cart.dwLevelReference = Value
        End Set
    End Property

    ''' <summary>
    ''' Each get rebuilds the list from the eight timers and returns the same ArrayList instance
    ''' every time. A list kept from an earlier get is therefore cleared and refilled by the next
    ''' get. Items are boxed Int32.
    ''' </summary>
    Public Property CartPostTimerUsage() As ArrayList
        Get
            Dim I As Int32

            'Create an empty list with a known capacity. This list will be returned in a clean state.
            '(ArrayList is more compatible with Microsoft controls (e.g. combo boxes) than is Collection type.
            ' Microsoft Knowledge Base Article - 320530)
            _CartPostTimerUsage.Clear()
            _CartPostTimerUsage.Capacity = CART_TIMERS
            'Fill list from cart chunk.
            For I = 0 To CART_TIMERS - 1
                _CartPostTimerUsage.Add(_Riff.cart.PostTimer(I).dwUsage)
            Next
            Return _CartPostTimerUsage
        End Get
        Set(ByVal Value As ArrayList)
            ' A list that does not hold exactly 8 items is ignored without error. Each item goes
            ' through CInt, so a value that cannot convert throws part way, after the earlier
            ' timers are already updated. Passing Nothing throws.
            Dim I As Int32

            'Value must contain contents for all items to be modified.
            'If there are not exactly CART_TIMERS items all items in the collection remain unchanged.
            '(ArrayList is more compatible with Microsoft controls (e.g. combo boxes) than is Collection type.
            ' Microsoft Knowledge Base Article - 320530)
            If Value.Count = CART_TIMERS Then
                'Empty the list so that new contents can be inserted.
                _CartPostTimerUsage.Clear()
                'Fill list with new values.
                _CartPostTimerUsage.AddRange(Value)
                'Update associated value in cart chunk.
                For I = 0 To CART_TIMERS - 1
                    _Riff.cart.PostTimer(I).dwUsage = CInt(_CartPostTimerUsage.Item(I))
                Next
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same rules as CartPostTimerUsage: the shared list instance is refilled on every get from the
    ''' eight timer values.
    ''' </summary>
    Public Property CartPostTimerValue() As ArrayList
        Get
            Dim I As Int32

            'Create an empty list with a known capacity. This list will be returned in a clean state.
            '(ArrayList is more compatible with Microsoft controls (e.g. combo boxes) than is Collection type.
            ' Microsoft Knowledge Base Article - 320530)
            _CartPostTimerValue.Clear()
            _CartPostTimerValue.Capacity = CART_TIMERS
            'Fill list from cart chunk.
            For I = 0 To CART_TIMERS - 1
                _CartPostTimerValue.Add(_Riff.cart.PostTimer(I).dwValue)
            Next
            Return _CartPostTimerValue
        End Get
        Set(ByVal Value As ArrayList)
            ' Same rules as the usage setter. Any count other than 8 is ignored, and a failed CInt
            ' leaves earlier timers updated.
            Dim I As Int32

            'Value must contain contents for all items to be modified.
            'If there are not exactly CART_TIMERS items all items in the collection remain unchanged.
            '(ArrayList is more compatible with Microsoft controls (e.g. combo boxes) than is Collection type.
            ' Microsoft Knowledge Base Article - 320530)
            If Value.Count = CART_TIMERS Then
                'Empty the list so that new contents can be inserted.
                _CartPostTimerValue.Clear()
                'Fill list with new values.
                _CartPostTimerValue.AddRange(Value)
                'Update associated value in cart chunk.
                For I = 0 To CART_TIMERS - 1
                    _Riff.cart.PostTimer(I).dwValue = CInt(_CartPostTimerValue.Item(I))
                Next
            End If
        End Set
    End Property

    ''' <summary>
    ''' The URL field is padded with Chr(0) to 1024 characters, and longer text throws.
    ''' </summary>
    Public Property CartUrl() As String
        Get
            _CartUrl = New String(_Riff.cart.Url)
            Return _CartUrl
        End Get
        Set(ByVal Value As String)
            If Value.Length <= CART_URL_SIZE Then
                _Riff.cart.Url = Value.PadRight(CART_URL_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("CartUrl", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Tag text has no length limit. It is whatever followed the fixed part of the chunk, or ""
    ''' when nothing did.
    ''' </summary>
    Public Property CartTagText() As String
        Get
            _CartTagText = _Riff.cart.TagText
            Return _CartTagText
        End Get
        Set(ByVal Value As String)
            _CartTagText = Value
            _Riff.cart.TagText = Value
        End Set
    End Property

#End Region

#Region " Wave Fact Properties "

    <CLSCompliant(False)> _
    Public Property FactFileSize() As UInt32
        Get
            Return _Riff.fact.dwFileSize
        End Get
        Set(ByVal Value As UInt32)
            _Riff.fact.dwFileSize = Value
        End Set
    End Property

    'Properties associated with mext chunk.
    <CLSCompliant(False)> _
    Public ReadOnly Property MextSoundInformation() As UInt16
        Get
            Return _Riff.mext.SoundInformation
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property MextFrameSize() As UInt16
        Get
            Return _Riff.mext.FrameSize
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property MextAncillaryDataLength() As UInt16
        Get
            Return _Riff.mext.AncillaryDataLength
        End Get
    End Property
    <CLSCompliant(False)> _
    Public ReadOnly Property MextAncillaryDataDef() As UInt16
        Get
            Return _Riff.mext.AncillaryDataDef
        End Get
    End Property

#End Region

#Region " Wave Umid Properties "

    'Constants associated with umid chunk.
    Private Const UMID_UNIVERSAL_LABEL_SIZE As Int32 = 12
    Private Const UMID_INSTANCE_NUMBER_SIZE As Int32 = 3
    Private Const UMID_MATERIAL_NUMBER_SIZE As Int32 = 16
    Private Const UMID_TIME_DATE_SIZE As Int32 = 8
    Private Const UMID_SPATIAL_COORDINATES_SIZE As Int32 = 12
    Private Const UMID_COUNTRY_SIZE As Int32 = 4
    Private Const UMID_ORGANIZATION_SIZE As Int32 = 4
    Private Const UMID_USER_SIZE As Int32 = 4

    Private _UmidUniversalLabel As String
    Private _UmidInstanceNumber As String
    Private _UmidMaterialNumber As String
    Private _UmidTimeDate As String
    Private _UmidSpatialCoordinates As String
    Private _UmidCountryCode As String
    Private _UmidOrganizationCode As String
    Private _UmidUserCode As String

    ''' <summary>
    ''' The Umid text properties follow the same pad-or-throw rule, with field sizes 12, 3, 16, 8,
    ''' 12, 4, 4 and 4.
    ''' </summary>
    Public Property UmidUniversalLabel() As String
        Get
            _UmidUniversalLabel = New String(_Riff.umid.UniversalLabel)
            Return _UmidUniversalLabel
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_UNIVERSAL_LABEL_SIZE Then
                _UmidUniversalLabel = Value
                _Riff.umid.UniversalLabel = Value.PadRight(UMID_UNIVERSAL_LABEL_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("UmidUniversalLabel", Value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' The same 32 or 64 rule as BextUmidLength applies, here to the stand-alone umid chunk.
    ''' </summary>
    Public Property UmidLength() As Byte
        Get
            Return _Riff.umid.Length
        End Get
        Set(ByVal Value As Byte)
            'UMID_LENGTH may be either Basic(32 bytes) or Extended(64 bytes).
            If Value = &H20 Or Value = &H40 Then
                _Riff.umid.Length = Value
            Else
                Throw New ArgumentException("Length must be either 32 for Basic UMID or 64 for Extended UMID", "value")
            End If
        End Set
    End Property

    Public Property UmidInstanceNumber() As String
        Get
            _UmidInstanceNumber = New String(_Riff.umid.InstanceNumber)
            Return _UmidInstanceNumber
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_INSTANCE_NUMBER_SIZE Then
                _UmidInstanceNumber = Value
                _Riff.umid.InstanceNumber = Value.PadRight(UMID_INSTANCE_NUMBER_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("UmidInstanceNumber", Value)
            End If
        End Set
    End Property

    Public Property UmidMaterialNumber() As String
        Get
            _UmidMaterialNumber = New String(_Riff.umid.MaterialNumber)
            Return _UmidMaterialNumber
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_MATERIAL_NUMBER_SIZE Then
                _UmidMaterialNumber = Value
                _Riff.umid.MaterialNumber = Value.PadRight(UMID_MATERIAL_NUMBER_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("UmidMaterialNumber", Value)
            End If
        End Set
    End Property

    Public Property UmidTimeDate() As String
        Get
            _UmidTimeDate = New String(_Riff.umid.TimeDate)
            Return _UmidTimeDate
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_TIME_DATE_SIZE Then
                _UmidTimeDate = Value
                _Riff.umid.TimeDate = Value.PadRight(UMID_TIME_DATE_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("UmidTimeDate", Value)
            End If
        End Set
    End Property

    Public Property UmidSpatialCoordinates() As String
        Get
            _UmidSpatialCoordinates = New String(_Riff.umid.SpatialCoordinates)
            Return _UmidSpatialCoordinates
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_SPATIAL_COORDINATES_SIZE Then
                _UmidSpatialCoordinates = Value
                _Riff.umid.SpatialCoordinates = Value.PadRight(UMID_SPATIAL_COORDINATES_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("UmidSpatialCoordinates", Value)
            End If
        End Set
    End Property

    Public Property UmidCountryCode() As String
        Get
            _UmidCountryCode = New String(_Riff.umid.CountryCode)
            Return _UmidCountryCode
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_COUNTRY_SIZE Then
                _UmidCountryCode = Value
                _Riff.umid.CountryCode = Value.PadRight(UMID_COUNTRY_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("UmidCountryCode", Value)
            End If
        End Set
    End Property

    Public Property UmidOrganizationCode() As String
        Get
            _UmidOrganizationCode = New String(_Riff.umid.OrganizationCode)
            Return _UmidOrganizationCode
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_ORGANIZATION_SIZE Then
                _UmidOrganizationCode = Value
                _Riff.umid.OrganizationCode = Value.PadRight(UMID_ORGANIZATION_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("UmidOrganizationCode", Value)
            End If
        End Set
    End Property

    Public Property UmidUserCode() As String
        Get
            _UmidUserCode = New String(_Riff.umid.UserCode)
            Return _UmidUserCode
        End Get
        Set(ByVal Value As String)
            If Value.Length <= UMID_USER_SIZE Then
                _UmidUserCode = Value
                _Riff.umid.UserCode = Value.PadRight(UMID_USER_SIZE, Chr(0)).ToCharArray
            Else
                Throw New System.ArgumentException("UmidUserCode", Value)
            End If
        End Set
    End Property

#End Region

#Region " Wave List Info Properties "

    ''' <summary>
    ''' Each INFO getter scans every stored item and keeps the last match, so a repeated id yields
    ''' the later text. Text is cut at the first null and then trimmed. Text without any null is
    ''' returned untrimmed, and "" is returned when no item matches.
    ''' </summary>
    Public Property WaveArchivalLocation() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_IARL) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveArtist() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_IART) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveComissioned() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_ICMS) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveCopyright() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_ICOP) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveCreationDate() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_ICRD) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveComments() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_ICMT) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    ''' <summary>
    ''' When no IDIM item is found, the fixed text "  :  . " is returned instead of "".
    ''' </summary>
    Public Property WaveDimensions() As String
        Get
            Dim infoText As String = "  :  . "
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_IDIM) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    ''' <summary>
    ''' When no IDPI item is found, the same fixed text as WaveDimensions is returned.
    ''' </summary>
    Public Property WaveDotsPerInch() As String
        Get
            Dim infoText As String = "  :  . "
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_IDPI) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveEngineer() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_IENG) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveGenre() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_IGNR) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveKeywords() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_IKEY) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveLightness() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_ILGT) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveMedium() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_IMED) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveName() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_INAM) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WavePaletteSetting() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_IPLT) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveProduct() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_IPRD) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveSharpness() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_ISHP) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveSoftware() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_ISFT) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveSource() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_ISRC) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveSourceForm() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_ISRF) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveSubject() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_ISBJ) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveTechnician() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_ITCH) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    Public Property WaveTrack() As String
        Get
            Dim infoText As String = ""
            For I As Int32 = 0 To MAX_INFO_ITEMS - 1
                If New String(_Riff.LIST.InfoItem(I).InfoId) = New String(_Id_ITRK) Then
                    infoText = New String(_Riff.LIST.InfoItem(I).Data)
                    If infoText.Contains(vbNullChar) Then
                        infoText = infoText.Remove(infoText.IndexOf(Chr(0))).Trim
                    End If
                End If
            Next
            Return infoText
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    ''' <summary>
    ''' The text is returned whole, including any terminating null. Before a DISP chunk is read it
    ''' is a single null character.
    ''' </summary>
    Public Property DispDescription() As String
        Get
            Return New String(_Riff.DISP.Description)
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

#End Region

#Region " Wave List Info Chunk Ids "

    ''' <summary>
    ''' Ids read from INFO items are compared to these arrays as four-character strings.
    ''' </summary>
    Private Shared _Id_INFO As Char() = New Char(3) {"I"c, "N"c, "F"c, "O"c}
    Private Shared _Id_IARL As Char() = New Char(3) {"I"c, "A"c, "R"c, "L"c}
    Private Shared _Id_IART As Char() = New Char(3) {"I"c, "A"c, "R"c, "T"c}
    Private Shared _Id_ICMS As Char() = New Char(3) {"I"c, "C"c, "M"c, "S"c}
    Private Shared _Id_ICMT As Char() = New Char(3) {"I"c, "C"c, "M"c, "T"c}
    Private Shared _Id_ICOP As Char() = New Char(3) {"I"c, "C"c, "O"c, "P"c}
    Private Shared _Id_ICRD As Char() = New Char(3) {"I"c, "C"c, "R"c, "D"c}
    Private Shared _Id_ICRP As Char() = New Char(3) {"I"c, "C"c, "R"c, "P"c}
    Private Shared _Id_IDIM As Char() = New Char(3) {"I"c, "D"c, "I"c, "M"c}
    Private Shared _Id_IDPI As Char() = New Char(3) {"I"c, "D"c, "P"c, "I"c}
    Private Shared _Id_IENG As Char() = New Char(3) {"I"c, "E"c, "N"c, "G"c}
    Private Shared _Id_IGNR As Char() = New Char(3) {"I"c, "G"c, "N"c, "R"c}
    Private Shared _Id_IKEY As Char() = New Char(3) {"I"c, "K"c, "E"c, "Y"c}
    Private Shared _Id_ILGT As Char() = New Char(3) {"I"c, "L"c, "G"c, "T"c}
    Private Shared _Id_IMED As Char() = New Char(3) {"I"c, "M"c, "E"c, "D"c}
    Private Shared _Id_INAM As Char() = New Char(3) {"I"c, "N"c, "A"c, "M"c}
    Private Shared _Id_IPLT As Char() = New Char(3) {"I"c, "P"c, "L"c, "T"c}
    Private Shared _Id_IPRD As Char() = New Char(3) {"I"c, "P"c, "R"c, "D"c}
    Private Shared _Id_ISBJ As Char() = New Char(3) {"I"c, "S"c, "B"c, "J"c}
    Private Shared _Id_ISFT As Char() = New Char(3) {"I"c, "S"c, "F"c, "T"c}
    Private Shared _Id_ISHP As Char() = New Char(3) {"I"c, "S"c, "H"c, "P"c}
    Private Shared _Id_ISRC As Char() = New Char(3) {"I"c, "S"c, "R"c, "C"c}
    Private Shared _Id_ISRF As Char() = New Char(3) {"I"c, "S"c, "R"c, "F"c}
    Private Shared _Id_ITCH As Char() = New Char(3) {"I"c, "T"c, "C"c, "H"c}
    Private Shared _Id_ITRK As Char() = New Char(3) {"I"c, "T"c, "R"c, "K"c}

#End Region

#Region " Wave List Info Chunk "

    'INFO subchunk consists of a list id followed by the respective list size then info data.
    Private Const MAX_INFO_ITEMS As Int32 = 34
    'Maximum number of chunks that are allocated before information on current chunks in file is discarded.
    Private Const MAX_CHUNKS As Int32 = 32

#End Region

#Region " Wave Resources "

    Private Const MEXT_RESERVED_SIZE As Int32 = 4

    Private _RiffFileSize As UInt32
    Private _FileReadError As Boolean
    Private _CorruptWaveFile As Boolean
    Private _RiffHeaderPresent As Boolean
    Private _WaveHeaderPresent As Boolean
    Private _EndChunkCount As Int32
    Private _ChunkName As New Collection(Of String)
    Private _ChunkPosition As New Collection(Of Long)
    Private _ChunkSize As New Collection(Of UInt32)
    Private _FmtExists As Boolean
    Private _FactExists As Boolean
    Private _DataExists As Boolean
    Private _BextExists As Boolean
    Private _CartExists As Boolean
    Private _MextExists As Boolean
    Private _UmidExists As Boolean
    Private _DispExists As Boolean
    Private _ListExists As Boolean

    ''' <summary>
    ''' 2 + 2 + 4 + 4 + 2 + 2 + 2 = 18 bytes, matching the note below the structure.
    ''' </summary>
    Private Structure WAVEFORMATEX
        'Value associated with the format of sound sample in data chunk.
        Public wFormatTag As UInt16
        Public nChannels As UInt16
        Public nSamplesPerSec As UInt32
        Public nAvgBytesPerSec As UInt32
        Public nBlockAlign As UInt16
        Public wBitsPerSample As UInt16
        'If additional information is not needed this value should be zero.
        Public cbSize As UInt16
        'Routine to initialize structure variables.
        Public Sub Initialize()

            wFormatTag = 0
            nChannels = 0
            nSamplesPerSec = 0
            nAvgBytesPerSec = 0
            nBlockAlign = 0
            wBitsPerSample = 0
            cbSize = 0

        End Sub

    End Structure
    '18 bytes
    '-----------------------------------------------------------------------------------------------------------------
    Private Structure WAVEFORMATEXTENSIBLE
        'Used for new WAVEFORMATEX structure so that Format size doesn't change. The difference between
        'these extensions and WAVEFORMATEX are indicated in remarks below.
        Public wValidBitsPerSample As UInt16
        Public dwChannelMask As UInt32
        Public SubFormat As Guid

        Public Sub Initialize()

            wValidBitsPerSample = 0
            dwChannelMask = 0
            SubFormat = Guid.Empty

        End Sub

        'The cbSize member must be set to at least 22 (23 when the WAVE_FORMAT_EXTENSIBLE
        '     header/length is included).

        'The wValidBitsPerSample member specifies the number of valid bits
        '     of sample data per channel. This value must be less than or equal to the actual 
        '     container size for nBitsPerSample. If nBitsPerSample specifies size 16 bits, 
        '     wValidBitsPerSample may be 16 or, if not all the bits hold valid data, a 
        '     smaller value. With any of the amplitude-representation options, you can use 
        '     wValidBitsPerSample to specify extremely low or high noise floors by adjusting 
        '     the range to which data values are linearly scaled. Other uses include 
        '     packing bits (if the value is less than the container size) or reorganizing 
        '     bytes (if wValidBitsPerSample is greater than 8 and not evenly divisible by 
        '     8) to simplify conversions. If the format specifies Absolute Values with 
        '     Integer PCM channel data, wValidBitsPerSample member is set to the container 
        '     size (8,16,24,32,...) and the dwAbsoluteBitmap member determines which bits 
        '     in the indicated Container Size to use. (This accounts for the alignment of 
        '     bits in the 24 in 32, for example.)

        'In any extensible format that uses padding bits, the padding bits appear 
        '     as intermediate low-order bits. This helps to preserve the proper 
        '     relationship between the number of valid bits and the maximum value of the 
        '     sample. For example, 16-bit data with 12 valid bits has the following 
        '     encoding (padding bits are shaded):
        '     XXXXXXXXXXXX0000 (Do not right-justify; pad with low-order 0s)

        'It may indicate the location of the shaded padding bits, but the 
        '     use of padding bits is generally discouraged.
    End Structure
    '22 bytes
    '-----------------------------------------------------------------------------------------------------------------
    Private Structure MPEG1WAVEFORMAT
        'Used for new WAVEFORMATEX structure so that Format size is large enough. It has a 
        'cbSize of 22. The difference between these extensions and the current WAVEFORMATEX
        'is explained in remarks below and is indicated by additional members in structure. 
        Public fwHeadLayer As UInt16
        Public dwHeadBitrate As UInt32
        Public fwHeadMode As UInt16
        Public fwHeadModeExt As UInt16
        Public wHeadEmphasis As UInt16
        Public fwHeadFlags As UInt16
        Public dwPTSLow As UInt32
        Public dwPTSHigh As UInt32

        Public Sub Initialize()

            fwHeadLayer = 0
            dwHeadBitrate = 0
            fwHeadMode = 0
            fwHeadModeExt = 0
            wHeadEmphasis = 0
            fwHeadFlags = 0
            dwPTSLow = 0
            dwPTSHigh = 0

        End Sub

        'See microsoft documentation for more detail on remarks below pertaining to fwHeadMode. 
        'The IDs of nLayer and fwHeadMode differ from those in the ISO documents.

        'When dwPTS is nonzero, this value specifies an explicit first presentation time stamp (PTS). If 
        'dwPTS is zero, the first PTS value is implicitly defined as the time value for the start of 
        'the first frame. The 64-bit Low and High values store 90 kHz timestamp values (similar to 
        'the dwTimeStampLow and dwTimeStampHigh members of the STREAM_HEADER_I2I structure).

    End Structure
    '22 bytes
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure MPEGLAYER3WAVEFORMAT
        'Used for new WAVEFORMATEX structure.
        Public wID As UInt16
        Public fdwFlags As UInt32
        Public nBlockSize As UInt16
        Public nFramesPerBlock As UInt16
        Public nCodecDelay As UInt16

        Public Sub Initialize()

            wID = 0
            fdwFlags = 0
            nBlockSize = 0
            nFramesPerBlock = 0
            nCodecDelay = 0

        End Sub

        'The IDs specified in remarks below differ from the IDs specified in the ISO document.

        'The number of frames per block can change during decoding. The 
        '     AudioMediaSubtype_MPEG1Packet structure, however, limits the size of the array that 
        '     can contain audio formats. For this reason, mpeg-1 layer III audio formats must 
        '     specify one frame per block (that is, nFramesPerBlock and wFramesPerBlock must be 1).

        'Optional; the presence of this member in addition to the wID member is determined by the 
        '     Format block size. This member indicates the number of bytes from the end this 
        '     structure to the start of the next block. This is checked against the format block 
        '     size and is considered valid if it equals zero (0) or four.

        'The MPEGLAYER3-specific fdwFlags parameter is not used and must 
        '     be zero. For the MPEG-1 Layer III audio format, the nCodecDelay parameter must equal 
        '     1393 samples. Samples consist of left and right channel data.
    End Structure
    '12 bytes
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure MSAUDIO1WAVEFORMAT
        'Used for new WAVEFORMATEX structure.
        'Default values.
        Public wSamplesPerBlock As UInt16
        Public wEncodeOptions As UInt16

        Public Sub Initialize()

            wSamplesPerBlock = 0
            wEncodeOptions = 0

        End Sub

    End Structure
    '4 bytes
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure WMAUDIO2WAVEFORMAT
        'Used for new WAVEFORMATEX structure.
        Public dwSamplesPerBlock As UInt32
        Public wEncodeOptions As UInt16
        Public dwSuperBlockAlign As UInt32
        'Default values.
        Public Sub Initialize()

            dwSamplesPerBlock = 0
            wEncodeOptions = 0
            dwSuperBlockAlign = 0

        End Sub

    End Structure
    '10 bytes
    '------------------------------------------------------------------------------------------------------------------
    Private Structure WMAUDIO3WAVEFORMAT
        'Used for new WAVEFORMATEX structure.
        Public wValidBitsPerSample As UInt16
        Public dwChannelMask As UInt32
        Public dwReserved1 As UInt32
        Public dwReserved2 As UInt32
        Public wEncodeOptions As UInt16
        Public wReserved3 As UInt16

        Public Sub Initialize()
            'Default values.
            wValidBitsPerSample = 0
            dwChannelMask = 0
            dwReserved1 = 0
            dwReserved2 = 0
            wEncodeOptions = 0
            wReserved3 = 0

        End Sub

    End Structure
    '18 bytes
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure FmtType
        ''' <summary>
        ''' The tag is set here, and AnalyzeFile fills Size from the header once the fmt chunk reads
        ''' successfully.
        ''' </summary>
        Public Id As UInt32
        Public Size As UInt32

        Public Sub Initialize()

            Id = _Tag_fmt_
            Size = 0

        End Sub

    End Structure
    '8 bytes
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure DataStructure
        Public Id As UInt32
        Public Size As UInt32

        Public Sub Initialize()

            Id = _Tag_data
            Size = 0

        End Sub

    End Structure
    '8 bytes
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure BextStructure
        Public Id As UInt32
        Public Size As UInt32
        'Text containing a free description. ASCII, as appropriate.
        Public Description As Char()
        'Name of the creator of this file.
        Public Originator As Char()
        'Non-ambiguous reference allocated to this file by the originator.
        Public OriginatorReference As Char()
        'File creation date in yyyy:mm:dd.
        Public OriginationDate As Char()
        'File creation time in hh:mm:ss.
        Public OriginationTime As Char()
        'First sample count since midnight, low word.
        Public TimeReferenceLow As UInt32
        'First sample count since midnight, high word.
        Public TimeReferenceHigh As UInt32
        'Version number of BEXT chunk.
        Public Version As Byte
        'Version 1 information. Externally defined UMID is linked to file. Byte values of zero
        '     are used for padding.
        Public umid As BextUmidStructure
        'Zero-filled, reserved for future expansion.
        Public Reserved As Byte()
        'Zero or more ASCII coding parameters separated by CR/LF and terminated with CR/LF.
        Public CodingHistory As String

        ''' <summary>
        ''' Buffers are one element longer than their fields. Reading or setting replaces them with
        ''' arrays of the exact field size. Before either happens, a getter returns the longer
        ''' all-null text, e.g. 257 characters for Description.
        ''' </summary>
        Public Sub Initialize()

            Id = _Tag_bext
            Size = 0
            'values are initialized with buffers for rerading and writing to chunk+1 so that string accomodates a trailing zero.
            Description = New Char(BEXT_DESCRIPTION_SIZE) {}
            Originator = New Char(BEXT_ORIGINATOR_SIZE) {}
            OriginatorReference = New Char(BEXT_ORIGINATOR_REFERENCE_SIZE) {}
            OriginationDate = New Char(BEXT_ORIGINATION_DATE_SIZE) {}
            OriginationTime = New Char(BEXT_ORIGINATION_TIME_SIZE) {}
            Reserved = New Byte(BEXT_RESERVED_SIZE) {}
            TimeReferenceLow = 0
            TimeReferenceHigh = 0
            Version = 0
            umid.Initialize()

        End Sub

    End Structure

    ''' <summary>
    ''' The fields total 12 + 1 + 3 + 16 + 8 + 12 + 4 + 4 + 4 = 64 bytes, the extended UMID length
    ''' &amp;H40. GetBextData reads these bytes for every bext version, because they sit at fixed
    ''' offsets.
    ''' </summary>
    Private Structure BextUmidStructure
        'Values associated with version 1 of bext chunk.
        Public UniversalLabel As Char()
        Public Length As Byte
        Public InstanceNumber As Char()
        Public MaterialNumber As Char()
        Public TimeDate As Char()
        Public SpatialCoordinates As Char()
        Public Country As Char()
        Public Organization As Char()
        Public User As Char()

        Public Sub Initialize()

            UniversalLabel = New Char(UMID_UNIVERSAL_LABEL_SIZE) {}
            Length = 0
            InstanceNumber = New Char(3) {}
            MaterialNumber = New Char(UMID_MATERIAL_NUMBER_SIZE) {}
            TimeDate = New Char(UMID_TIME_DATE_SIZE) {}
            SpatialCoordinates = New Char(UMID_SPATIAL_COORDINATES_SIZE) {}
            Country = New Char(UMID_COUNTRY_SIZE) {}
            Organization = New Char(UMID_ORGANIZATION_SIZE) {}
            User = New Char(UMID_USER_SIZE) {}
        End Sub

    End Structure
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure UmidStructure
        'Structure corresponding to a stand alone umid chunk. This is the same as the version 1 bext chunk.
        Public Id As UInt32
        Public Size As UInt32
        Public UniversalLabel As Char()
        Public Length As Byte
        Public InstanceNumber As Char()
        Public MaterialNumber As Char()
        Public TimeDate As Char()
        Public SpatialCoordinates As Char()
        Public CountryCode As Char()
        Public OrganizationCode As Char()
        Public UserCode As Char()

        ''' <summary>
        ''' This has the same 64-byte layout as BextUmidStructure, but as its own chunk with its own
        ''' Id and Size. The Umid properties read this copy.
        ''' </summary>
        Public Sub Initialize()

            Id = _Tag_umid
            Size = 0
            'values are initialized with buffers for rerading and writing to chunk+1 so that string accomodates a trailing zero.
            UniversalLabel = New Char(UMID_UNIVERSAL_LABEL_SIZE) {}
            Length = 0
            InstanceNumber = New Char(3) {}
            MaterialNumber = New Char(UMID_MATERIAL_NUMBER_SIZE) {}
            TimeDate = New Char(UMID_TIME_DATE_SIZE) {}
            SpatialCoordinates = New Char(UMID_SPATIAL_COORDINATES_SIZE) {}
            CountryCode = New Char(UMID_COUNTRY_SIZE) {}
            OrganizationCode = New Char(UMID_ORGANIZATION_SIZE) {}
            UserCode = New Char(UMID_USER_SIZE) {}

        End Sub

    End Structure
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure CartStructure
        Public Id As UInt32
        Public Size As UInt32
        'Versioning of cart chunk. 0101 = version 1.01
        Public Version As Char()
        'Title of the cut, 64 chars long.
        Public Title As Char()
        Public Artist As Char()
        Public CutNum As Char()
        'ID of the client.
        Public ClientId As Char()
        Public Category As Char()
        Public Classification As Char()
        Public OutCue As Char()
        Public StartDate As Char()
        Public StartTime As Char()
        Public EndDate As Char()
        Public EndTime As Char()
        Public ProducerAppId As Char()
        Public ProducerAppVersion As Char()
        Public UserDef As Char()
        Public dwLevelReference As UInt32
        Public PostTimer As PostTimerStructure()
        Public reserved As Byte()
        Public Url As Char()
        'Text that follows the fixed part of the cart chunk. Its size is included in Size
        'so that it's info is accessible when the file is read.
        Public TagText As String

        ''' <summary>
        ''' TagText starts as "", so a cart chunk with nothing past its fixed part reads as "", not
        ''' Nothing.
        ''' </summary>
        Public Sub Initialize()

            Id = _Tag_cart
            Size = 0
            'values are initialized with buffers for rerading and writing to chunk+1 so that string accomodates a trailing zero.
            Version = New Char(4) {}
            Title = New Char(CART_STRING_SIZE) {}
            Artist = New Char(CART_STRING_SIZE) {}
            CutNum = New Char(CART_STRING_SIZE) {}
            ClientId = New Char(CART_STRING_SIZE) {}
            Category = New Char(CART_STRING_SIZE) {}
            Classification = New Char(CART_STRING_SIZE) {}
            OutCue = New Char(CART_STRING_SIZE) {}
            StartDate = New Char(10) {}
            StartTime = New Char(8) {}
            EndDate = New Char(10) {}
            EndTime = New Char(8) {}
            ProducerAppId = New Char(CART_STRING_SIZE) {}
            ProducerAppVersion = New Char(CART_STRING_SIZE) {}
            UserDef = New Char(CART_STRING_SIZE) {}
            dwLevelReference = 0
            ' Nine slots are allocated and only the first CART_TIMERS (8) are read or written.
            ' Without this array, GetCartData hits a NullReferenceException and returns False.
            PostTimer = New PostTimerStructure(8) {}
            reserved = New Byte(CART_RESERVED_SIZE) {}
            Url = New Char(CART_URL_SIZE) {}
            TagText = ""

        End Sub

    End Structure
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure FactStructure
        Public Id As UInt32
        Public Size As UInt32
        Public dwFileSize As UInt32
        'Used to determine the original file size so that it is the same as the converted stream file size.
        Public Sub Initialize()

            Id = _Tag_fact
            Size = 0
            dwFileSize = 0

        End Sub
        'This chunk is present for non-PCM data.

    End Structure
    '12 bytes
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure MextStructure
        Public Id As UInt32
        Public Size As UInt32
        Public SoundInformation As UInt16
        'Size in bytes of a frame.
        Public FrameSize As UInt16
        Public AncillaryDataLength As UInt16
        Public AncillaryDataDef As UInt16
        Public Reserved As Byte()

        Public Sub Initialize()

            Id = _Tag_mext
            Size = 0
            SoundInformation = 0
            FrameSize = 0
            AncillaryDataLength = 0
            AncillaryDataDef = 0
            'reserved area.
            Reserved = New Byte(MEXT_RESERVED_SIZE) {}

        End Sub

    End Structure
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure DISPStructure
        Public Id As UInt32
        Public Size As UInt32
        Public StringSize As UInt32
        'ASCII containing a free description. Null terminated.
        Public Description As Char()

        ''' <summary>
        ''' Before any DISP chunk is read, the description is a single null character and StringSize
        ''' is 1.
        ''' </summary>
        Public Sub Initialize()

            Id = _Tag_DISP
            Size = 0
            StringSize = 1
            Description = New Char(0) {}

        End Sub

    End Structure
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure LISTStructure
        Public Id As UInt32
        Public Size As UInt32
        Public Info_Id As Char()
        Public InfoItem As InfoItemStructure()

        Public Sub Initialize()

            Id = _Tag_LIST
            Size = 0
            Info_Id = _Id_INFO
            ' The array must exist before GetLISTData assigns into its elements. Slots that are
            ' never filled have no InfoId, which New String turns into "", so they never match a
            ' list id.
            InfoItem = New InfoItemStructure(MAX_INFO_ITEMS) {}

        End Sub


    End Structure
    '12 bytes
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure InfoItemStructure
        Public InfoId As Char()
        Public Size As Int32
        Public Data As Char()

    End Structure
    '8 + Size bytes
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure RiffType
        Public Id As UInt32
        Public Size As UInt32
        'Chunk structures of the wave file.
        Public fmt As FmtType
        Public bext As BextStructure
        Public umid As UmidStructure
        Public mext As MextStructure
        Public cart As CartStructure
        Public fact As FactStructure
        Public data As DataStructure
        'Audio format variables store samples per second, channels, bits per sample etc.
        'Used when format is PCM(wFormatTag = 1).
        Public waveEx As WAVEFORMATEX
        'Used when format contains extensions.
        Public waveExt As WAVEFORMATEXTENSIBLE
        Public mpeg1 As MPEG1WAVEFORMAT
        Public mpeg3 As MPEGLAYER3WAVEFORMAT
        Public msAud1 As MSAUDIO1WAVEFORMAT
        Public wmAud2 As WMAUDIO2WAVEFORMAT
        Public wmAud3 As WMAUDIO3WAVEFORMAT
        'Structure corresponding to a DISP chunk.
        Public DISP As DISPStructure
        Public LIST As LISTStructure
        'Total number of chunks besides a RIFF chunk.
        Public chunkCount As Int32

        ''' <summary>
        ''' Every sub-structure gets its tag and fresh buffers here. GetCartData writes into
        ''' PostTimer elements and GetLISTData into InfoItem elements in place, so this must run
        ''' before AnalyzeFile or those writes fail.
        ''' </summary>
        Public Sub Initialize()

            Id = _Tag_RIFF
            'blank.
            Size = 0

            chunkCount = 0

            'Initial values set to fmt subchunk to allow data entry.
            fmt.Initialize()

            bext.Initialize()
            'Initial values set to umid subchunk.
            umid.Initialize()
            'Initial values set to mext subchunk to allow data entry. This chunk is only present for MPEG Layer 2 and Layer 3 data.
            mext.Initialize()
            'Initial values set to cart subchunk to allow data entry.
            cart.Initialize()
            'Initial values set to fact subchunk to allow data entry. This chunk is only present for non-uncompressed data.
            fact.Initialize()
            'Initial values set to data subchunk to allow data entry.
            data.Initialize()

            waveEx.Initialize()
            waveExt.Initialize()
            mpeg1.Initialize()
            mpeg3.Initialize()
            msAud1.Initialize()
            wmAud2.Initialize()
            wmAud3.Initialize()
            'Initialize the fields of the DISP and LIST structures.
            DISP.Initialize()
            LIST.Initialize()

        End Sub

    End Structure
    '-------------------------------------------------------------------------------------------------------------------
    Private Structure PostTimerStructure
        'Post timer entry of the cart chunk.
        Public dwUsage As Int32
        Public dwValue As Int32

    End Structure
    ''' <summary>
    ''' 2 + 2 + 4 + 4 + 2 = 14 bytes, the WAVEFORMATEX fields without wBitsPerSample and cbSize.
    ''' </summary>
    Private Structure WAVEFORMAT
        Public wFormatTag As UInt16
        Public nChannels As UInt16
        Public nSamplesPerSec As UInt32
        Public nAvgBytesPerSec As UInt32
        Public nBlockAlign As UInt16

    End Structure
    '14 bytes
    '-------------------------------------------------------------------------------------------------------------------

#End Region

#Region " Wave File Tag Constants "

    'Master wave format identifier that must appear in a wave file.
    Private Const _Tag_RIFF As UInt32 = &H46464952
    'Format identifier that specifies the format identity of the stream media.
    Private Const _Tag_WAVE As UInt32 = &H45564157
    'Format identifier that specifies the format of the data in the media data packets.
    Private Const _Tag_fmt_ As UInt32 = &H20746D66
    'Format identifier that specifies the format of the data in the media data packets for non-PCM formats.
    Private Const _Tag_fact As UInt32 = &H74636166
    'Format identifier that specifies the media packet content.
    Private Const _Tag_data As UInt32 = &H61746164
    'Format identifier that specifies the broadcast audio extension chunk.
    Private Const _Tag_bext As UInt32 = &H74786562
    'Format identifier that specifies the cart extension chunk.
    Private Const _Tag_cart As UInt32 = &H74726163
    'Format identifier that specifies the MPEG audio extension chunk.
    Private Const _Tag_mext As UInt32 = &H7478656D
    'Format identifier that specifies the universal material identifier chunk.
    Private Const _Tag_umid As UInt32 = &H64696D75
    'Format identifier that specifies the display chunk.
    Private Const _Tag_DISP As UInt32 = &H50534944
    'Format identifier that specifies the list info chunk.
    Private Const _Tag_LIST As UInt32 = &H5453494C

#End Region

#Region " Editor data "

    Public Event EditorProgress As EventHandler(Of EditorProgressEventArgs)

    ''' <summary>
    ''' The event is raised synchronously on the calling thread. progress is a percentage from 0 to
    ''' 100, and started and completed mark the first and last report.
    ''' </summary>
    Public Sub UpdateEditorProgress(ByVal started As Boolean, ByVal completed As Boolean, ByVal progress As Integer)

        RaiseEvent EditorProgress(Me, New EditorProgressEventArgs(started, completed, progress))

    End Sub

#End Region

#Region " Public Routines "

    ''' <summary>
    ''' fileMode and fileAccess go straight to FileStream, so modes such as Truncate empty the file
    ''' before it can be scanned.
    ''' </summary>
    Public Sub OpenFile(ByVal fileName As String, ByVal fileMode As FileMode, ByVal fileAccess As FileAccess)

        ' The previous file is closed first, so its handle is released even when the new name does
        ' not exist.
        CloseFile()

        If File.Exists(fileName) Then
            'When Organization Code is allowed to be changed directly in the umid chunk (whithout updating the bext chunk
            'also), one of the binary reads fail after the umid organization code has been changed.

            Try
                ' The reader decodes ASCII. Bytes above 127 come back as "?", which keeps every
                ' char count equal to its byte count.
                _FileName = fileName
                'Create a instance of File Stream.
                _Stream = New FileStream(_FileName, fileMode, fileAccess)
                'Create a binary reader.
                _Reader = New BinaryReader(_Stream, Encoding.ASCII)
                'Reset variables to original values.
                _Riff.Initialize()
                ' Both resets run only after the stream opened, so a failing open leaves the
                ' previous file's values in place while its stream is already closed. Both are
                ' needed. _Riff holds the parsed chunk fields. ResetVariables clears the flags,
                ' the chunk lists and the cached text.
                ResetVariables()
            Catch ex As IOException
                Throw
            Catch ex As UnauthorizedAccessException
                Throw
            End Try

        Else
            ' File.Exists also returns False for paths it cannot check, such as an invalid name or
            ' a folder without access. Those paths also reach this exception, which carries no
            ' file name.
            Throw (New FileNotFoundException)
        End If

    End Sub

    ''' <summary>
    ''' The fields keep their references after closing. Closing again has no further effect, and
    ''' reading afterwards throws from the closed reader.
    ''' </summary>
    Public Sub CloseFile()

        'Close instance of binary reader if it has not already been closed.
        If Not _Reader Is Nothing Then
            _Reader.Close()
        End If
        'Close instance of filestream if it has not already been closed.
        If Not _Stream Is Nothing Then
            _Stream.Close()
        End If

    End Sub

    ''' <summary>
    ''' OpenFile must have succeeded first. Otherwise the reader is Nothing or closed, and the
    ''' resulting exception is not caught here. The reader is not rewound, so a second call on the
    ''' same open file starts at the current position and adds to the chunk lists. Returns True for
    ''' a complete scan or one cut short by end of stream. Returns False for a missing RIFF or WAVE
    ''' tag, an undersized failing fmt chunk, or an IOException.
    ''' </summary>
    Public Function AnalyzeFile() As Boolean

        Dim chunkId As UInt32
        Dim chunkSize As UInt32
        Dim chunkIdText As String
        Dim startPosition As Long
        Dim dataFound As Boolean
        Dim end_Of_File As EndOfStreamException
        Dim io_Error As IOException

        ' Both headers are read as signed Int32 and compared with unsigned tags. This matches
        ' because the RIFF and WAVE tag values are below &H80000000. Tags hold the four ASCII
        ' characters in file order read little-endian, e.g. the bytes of "RIFF" read as
        ' &H46464952.
        Try

            ' Check for RIFF Header.
            If _Reader.ReadInt32() = _Tag_RIFF Then
                _RiffHeaderPresent = True
            Else
                _RiffHeaderPresent = False
                Return False
            End If
            'chunk data length.
            _RiffFileSize = _Reader.ReadUInt32()

            ' The start report is raised only after the RIFF tag matched, so a missing RIFF tag
            ' returns with no progress reported at all. A missing WAVE tag returns after the start
            ' report, with no completion report.
            UpdateEditorProgress(True, False, 0)

            ' Check for WAVE Header.
            If _Reader.ReadInt32 = _Tag_WAVE Then
                _WaveHeaderPresent = True
            Else
                _WaveHeaderPresent = False
                Return False
            End If
            'Seek through file until the end of the file has been reached.
            Do While _Reader.BaseStream.Position < _Reader.BaseStream.Length - 1

                ' The loop runs while at least two bytes remain (Position < Length - 1). The ratio
                ' is floating point and is rounded to Integer, e.g. position 512 of 2048 reports
                ' 25. Handlers run synchronously on this thread, and nothing in the loop pumps
                ' messages.
                UpdateEditorProgress(True, False, (_Reader.BaseStream.Position / _Reader.BaseStream.Length) * 100)

                'Padding if needed for next chunk due to odd chunk size.
                If _Reader.BaseStream.Position Mod 2 Then
                    ' Chunk headers begin on even offsets. An odd position is moved forward one
                    ' byte before the header is read.
                    _Reader.BaseStream.Position += 1
                End If
                'Return chunk information.
                chunkId = _Reader.ReadUInt32
                ' The size excludes the 8-byte header and any pad byte.
                chunkSize = _Reader.ReadUInt32()

                'The position in file of the chunk data after its id and size.
                startPosition = _Reader.BaseStream.Position

                'Stop when the end of the file has been reached.
                If _Reader.BaseStream.Position = _Reader.BaseStream.Length Then
                    ' A header that ends exactly at end of stream has no body, so the scan stops
                    ' rather than dispatching on it.
                    Exit Do
                End If

                ' Each recognised case records the name, body position and size together and moves
                ' past the chunk from startPosition. It does this only when that chunk's reader
                ' returned True. dataFound is set only after a complete data chunk, so chunks
                ' counted in EndChunkCount are those placed after it.
                Select Case chunkId
                    Case _Tag_fmt_
                        If GetFmtData(chunkSize) Then
                            _FmtExists = True
                            'Total size of chunk.
                            _Riff.fmt.Size = chunkSize
                            _ChunkName.Add("fmt ")
                            _ChunkPosition.Add(startPosition)
                            _ChunkSize.Add(chunkSize)
                            _Riff.chunkCount += 1
                            If dataFound Then
                                _EndChunkCount += 1
                            End If
                            'Continue to end of chunk+padding(2 bytes).
                            MovePastEndOfChunk(startPosition, chunkSize)
                        Else
                            ' A failed fmt read is fatal only when the declared size is below 16
                            ' bytes. That is too small for the PCM fields wFormatTag through
                            ' wBitsPerSample (2 + 2 + 4 + 4 + 2 + 2). Otherwise scanning continues
                            ' from wherever the read stopped.
                            If chunkSize < 16 Then
                                _CorruptWaveFile = True
                                Return False
                            End If
                        End If
                    Case _Tag_data
                        ' No reader runs over the sample bytes. Only the declared size is kept,
                        ' and the reader jumps past them.
                        _DataExists = True
                        'Total size of chunk.
                        _Riff.data.Size = chunkSize
                        _ChunkName.Add("data")
                        _ChunkPosition.Add(startPosition)
                        _ChunkSize.Add(chunkSize)
                        _Riff.chunkCount += 1
                        'If entire data is contained in wave file continue to end of chunk plus padding(2 bytes) and save length.
                        If (startPosition + chunkSize + 1) <= _Reader.BaseStream.Length Then
                            'Continue to end of chunk+padding(2 bytes).
                            MovePastEndOfChunk(startPosition, chunkSize)
                            dataFound = True
                        Else
                            'Return indication of reading past end of file. This could mean the file is partially downloaded.
                            'This is not considered an error if the file is partially downloaded.
                            UpdateEditorProgress(False, True, 100)
                            ' When the declared data runs past the stream, the scan ends here and
                            ' reports success. Chunks after the data, such as a trailing LIST or
                            ' cart, are not scanned, and DataSize still reports the declared size.
                            ' DoEvents lets the form repaint the final progress before returning.
                            Application.DoEvents()
                            Return True
                        End If
                    Case _Tag_cart
                        If GetCartData(chunkSize) Then
                            _CartExists = True
                            'Total size of chunk.
                            _Riff.cart.Size = chunkSize
                            _ChunkName.Add("cart")
                            _ChunkPosition.Add(startPosition)
                            _ChunkSize.Add(chunkSize)
                            _Riff.chunkCount += 1
                            If dataFound Then
                                _EndChunkCount += 1
                            End If
                            'Continue to end of chunk+padding(2 bytes).
                            MovePastEndOfChunk(startPosition, chunkSize)
                        End If
                    Case _Tag_bext
                        If GetBextData(chunkSize) Then
                            _BextExists = True
                            _Riff.bext.Size = chunkSize
                            _ChunkName.Add("bext")
                            _ChunkPosition.Add(startPosition)
                            _ChunkSize.Add(chunkSize)
                            _Riff.chunkCount += 1
                            If dataFound Then
                                _EndChunkCount += 1
                            End If
                            'Continue to end of chunk+padding(2 bytes).
                            MovePastEndOfChunk(startPosition, chunkSize)
                        End If
                    Case _Tag_fact
                        If GetFactData() Then
                            _FactExists = True
                            _Riff.fact.Size = chunkSize
                            _ChunkName.Add("fact")
                            _ChunkPosition.Add(startPosition)
                            _ChunkSize.Add(chunkSize)
                            _Riff.chunkCount += 1
                            If dataFound Then
                                _EndChunkCount += 1
                            End If
                            'Continue to end of chunk+padding(2 bytes).
                            MovePastEndOfChunk(startPosition, chunkSize)
                        End If
                    Case _Tag_mext
                        If GetMextData() Then
                            _MextExists = True
                            _Riff.mext.Size = chunkSize
                            _ChunkName.Add("mext")
                            _ChunkPosition.Add(startPosition)
                            _ChunkSize.Add(chunkSize)
                            _Riff.chunkCount += 1
                            If dataFound Then
                                _EndChunkCount += 1
                            End If
                            'Continue to end of chunk+padding(2 bytes).
                            MovePastEndOfChunk(startPosition, chunkSize)
                        End If
                    Case _Tag_umid
                        If GetUmidData() Then
                            _UmidExists = True
                            _Riff.umid.Size = chunkSize
                            _ChunkName.Add("umid")
                            _ChunkPosition.Add(startPosition)
                            _ChunkSize.Add(chunkSize)
                            _Riff.chunkCount += 1
                            If dataFound Then
                                _EndChunkCount += 1
                            End If
                            'Continue to end of chunk+padding(2 bytes).
                            MovePastEndOfChunk(startPosition, chunkSize)
                        End If
                    Case _Tag_DISP
                        If GetDISPData(chunkSize) Then
                            _DispExists = True
                            _Riff.DISP.Size = chunkSize
                            _ChunkName.Add("DISP")
                            _ChunkPosition.Add(startPosition)
                            _ChunkSize.Add(chunkSize)
                            _Riff.chunkCount += 1
                            If dataFound Then
                                _EndChunkCount += 1
                            End If
                            'Continue to end of chunk+padding(2 bytes).
                            MovePastEndOfChunk(startPosition, chunkSize)
                        End If
                    ' A LIST of a type other than INFO is still recorded and counted, because
                    ' GetLISTData returns True after reading only its 4-character type.
                    Case _Tag_LIST
                        'The info information is divided into many fields following an id and the info size.
                        If GetLISTData(chunkSize) Then
                            _ListExists = True
                            _Riff.LIST.Size = chunkSize
                            _ChunkName.Add("LIST")
                            _ChunkPosition.Add(startPosition)
                            _ChunkSize.Add(chunkSize)
                            _Riff.chunkCount += 1
                            If dataFound Then
                                _EndChunkCount += 1
                            End If
                            'Continue to end of chunk+padding(2 bytes).
                            MovePastEndOfChunk(startPosition, chunkSize)
                        End If
                    Case Else
                        'Check for new chunk id. Chunkid is considered reasonable if ascii character
                        'values a-z, A-Z, and 0-9 are present.
                        chunkIdText = ReturnValidChunkIdAsText(chunkId, chunkSize)

                        ' An unknown chunk is recorded only when its id passes the character
                        ' check. It sets no Exists flag. An id that fails the check is neither
                        ' recorded nor skipped.
                        If Not String.IsNullOrEmpty(chunkIdText) Then
                            _Riff.chunkCount += 1
                            If dataFound Then
                                _EndChunkCount += 1
                            End If
                            _ChunkName.Add(chunkIdText)
                            _ChunkPosition.Add(startPosition)
                            _ChunkSize.Add(chunkSize)
                            'Continue to end of chunk+padding(2 bytes).
                            MovePastEndOfChunk(startPosition, chunkSize)
                        End If 'End of: Check for valid info id.
                End Select 'End of: Validate chunk id.
            Loop 'End of: Checking chunks in file.

            'Return indication of successfully reaching end of file.
            UpdateEditorProgress(False, True, 100)
            Application.DoEvents()
            Return True

        Catch end_Of_File
            ' A read past the end, such as a header or fixed field cut short, ends the scan as a
            ' success with whatever was collected so far.
            UpdateEditorProgress(False, True, 100)
            Application.DoEvents()
            Return True
        Catch io_Error
            ' Other IO errors return False without a completion report. Exceptions other than
            ' these two propagate to the caller.
            Return False
        End Try

    End Function

#End Region

#Region " Private Routines "

    'Reads up to count characters, limited to what is left in the stream.
    Private Function ReadCharsWithinStream(ByVal count As Long) As Char()

        ' This clamps the request to the bytes left in the stream, so a declared size larger than
        ' the file reads what remains instead of throwing. With ASCII decoding one char is one
        ' byte. For example, 100 requested with 40 left reads 40. A negative request, such as a
        ' DISP size below 4, reads nothing. The Int32.MaxValue cap is there because ReadChars
        ' takes an Integer count.
        Dim remaining As Long = _Reader.BaseStream.Length - _Reader.BaseStream.Position
        Dim readCount As Long = Math.Max(0L, Math.Min(Math.Min(count, remaining), CLng(Int32.MaxValue)))
        Return _Reader.ReadChars(CInt(readCount))

    End Function

    ''' <summary>
    ''' This places the reader at the next chunk header, counted from the body start. The result
    ''' does not depend on how much of the body the chunk reader consumed, so a reader that reads
    ''' less than the declared size still lands on the next header.
    ''' </summary>
    Private Sub MovePastEndOfChunk(ByVal start As Long, ByVal size As UInt32)

        'If data size is an odd number skip the padded around byte so that next
        'position for start of next chunk is word aligned.
        '(compensating for the fact that BinaryReader class automatically 
        ' increments the current position after each read.)
        If size Mod 2 Then
            ' An odd-sized body is followed by one pad byte that its size does not count. For
            ' example, a body at 100 with size 7 ends at 107, and the next header is at 108. A
            ' size of 8 also gives 108.
            _Reader.BaseStream.Position = start + size + 1
        Else
            _Reader.BaseStream.Position = start + size
        End If

    End Sub

    ''' <summary>
    ''' Reads the WAVEFORMATEX fields. cbSize is read only when the format is not PCM and the chunk
    ''' holds it (18 bytes or more), and the format's extension only when cbSize is large enough to
    ''' hold it.
    ''' </summary>
    Private Function GetFmtData(ByVal size As UInt32) As Boolean

        Try
            _Riff.waveEx.wFormatTag = _Reader.ReadUInt16
            _Riff.waveEx.nChannels = _Reader.ReadUInt16
            _Riff.waveEx.nSamplesPerSec = _Reader.ReadUInt32
            _Riff.waveEx.nAvgBytesPerSec = _Reader.ReadUInt32
            _Riff.waveEx.nBlockAlign = _Reader.ReadUInt16
            _Riff.waveEx.wBitsPerSample = _Reader.ReadUInt16

            If _Riff.waveEx.wFormatTag = WAVE_FORMAT_PCM OrElse size < 18 Then Return True

            _Riff.waveEx.cbSize = _Reader.ReadUInt16

            Select Case _Riff.waveEx.wFormatTag
                Case WAVE_FORMAT_EXTENSIBLE
                    If _Riff.waveEx.cbSize >= 22 Then
                        _Riff.waveExt.wValidBitsPerSample = _Reader.ReadUInt16
                        _Riff.waveExt.dwChannelMask = _Reader.ReadUInt32
                        _Riff.waveExt.SubFormat = New Guid(_Reader.ReadBytes(16))
                    End If
                Case WAVE_FORMAT_MPEG
                    If _Riff.waveEx.cbSize >= 22 Then
                        _Riff.mpeg1.fwHeadLayer = _Reader.ReadUInt16
                        _Riff.mpeg1.dwHeadBitrate = _Reader.ReadUInt32
                        _Riff.mpeg1.fwHeadMode = _Reader.ReadUInt16
                        _Riff.mpeg1.fwHeadModeExt = _Reader.ReadUInt16
                        _Riff.mpeg1.wHeadEmphasis = _Reader.ReadUInt16
                        _Riff.mpeg1.fwHeadFlags = _Reader.ReadUInt16
                        _Riff.mpeg1.dwPTSLow = _Reader.ReadUInt32
                        _Riff.mpeg1.dwPTSHigh = _Reader.ReadUInt32
                    End If
                Case WAVE_FORMAT_MPEGLAYER3
                    If _Riff.waveEx.cbSize >= MPEGLAYER3_WFX_EXTRA_BYTES Then
                        _Riff.mpeg3.wID = _Reader.ReadUInt16
                        _Riff.mpeg3.fdwFlags = _Reader.ReadUInt32
                        _Riff.mpeg3.nBlockSize = _Reader.ReadUInt16
                        _Riff.mpeg3.nFramesPerBlock = _Reader.ReadUInt16
                        _Riff.mpeg3.nCodecDelay = _Reader.ReadUInt16
                    End If
                Case WAVE_FORMAT_MSAUDIO1
                    If _Riff.waveEx.cbSize >= 4 Then
                        _Riff.msAud1.wSamplesPerBlock = _Reader.ReadUInt16
                        _Riff.msAud1.wEncodeOptions = _Reader.ReadUInt16
                    End If
                Case WAVE_FORMAT_WMAUDIO2
                    If _Riff.waveEx.cbSize >= 10 Then
                        _Riff.wmAud2.dwSamplesPerBlock = _Reader.ReadUInt32
                        _Riff.wmAud2.wEncodeOptions = _Reader.ReadUInt16
                        _Riff.wmAud2.dwSuperBlockAlign = _Reader.ReadUInt32
                    End If
                Case WAVE_FORMAT_WMAUDIO3
                    If _Riff.waveEx.cbSize >= 18 Then
                        _Riff.wmAud3.wValidBitsPerSample = _Reader.ReadUInt16
                        _Riff.wmAud3.dwChannelMask = _Reader.ReadUInt32
                        _Riff.wmAud3.dwReserved1 = _Reader.ReadUInt32
                        _Riff.wmAud3.dwReserved2 = _Reader.ReadUInt32
                        _Riff.wmAud3.wEncodeOptions = _Reader.ReadUInt16
                        _Riff.wmAud3.wReserved3 = _Reader.ReadUInt16
                    End If
            End Select

            Return True

        Catch end_Of_File As EndOfStreamException
            Return False
        Catch object_Error As NullReferenceException
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Only the first 4 bytes are read. AnalyzeFile skips any remaining bytes of the chunk from its
    ''' start position.
    ''' </summary>
    Private Function GetFactData() As Boolean

        Try
            _Riff.fact.dwFileSize = _Reader.ReadUInt32

            Return True

        Catch end_Of_File As EndOfStreamException
            Return False
        Catch object_Error As NullReferenceException
            Return False
        End Try

    End Function

    ''' <summary>
    ''' This reads 2 + 2 + 2 + 4 bytes and returns False when the stream ends first.
    ''' </summary>
    Private Function GetMextData() As Boolean

        Try
            _Riff.mext.SoundInformation = _Reader.ReadUInt16
            _Riff.mext.FrameSize = _Reader.ReadUInt16
            _Riff.mext.AncillaryDataLength = _Reader.ReadUInt16
            _Riff.mext.Reserved = _Reader.ReadBytes(MEXT_RESERVED_SIZE)

            Return True

        Catch end_Of_File As EndOfStreamException
            Return False
        Catch object_Error As NullReferenceException
            Return False
        End Try

    End Function

    ''' <summary>
    ''' If the stream ends inside any fixed field, this returns False and the chunk is not recorded.
    ''' The UMID and reserved bytes are read whatever Version holds. Version only tells whether
    ''' those bytes carry a UMID.
    ''' </summary>
    Private Function GetBextData(ByVal size As UInt32) As Boolean

        'Bext chunk is structured as shown below.
        'Members' name help explains what information is stored in variable.
        Try
            'Description of this wave file contents.
            _Riff.bext.Description = _Reader.ReadChars(BEXT_DESCRIPTION_SIZE)
            'Identifies name of the devise, workstation, or author of the wave file encoder.
            _Riff.bext.Originator = _Reader.ReadChars(BEXT_ORIGINATOR_SIZE)
            'Unique reference identifier as assigned by the encoder. This is the
            'internal reference number for matching files with a database outside
            'this application.
            _Riff.bext.OriginatorReference = _Reader.ReadChars(BEXT_ORIGINATOR_REFERENCE_SIZE)
            'Date and time that encoding took place. Absent character values represent unknown data.
            '        10 bytes, yyyy:mm:dd File creation date.
            '        8 bytes, hh:mm:ss File creation time.
            _Riff.bext.OriginationDate = _Reader.ReadChars(BEXT_ORIGINATION_DATE_SIZE)
            _Riff.bext.OriginationTime = _Reader.ReadChars(BEXT_ORIGINATION_TIME_SIZE)
            'These 2  32-bit values provide a binary coded representation of the
            'time code. Combined, they provide a sample count representation of the
            'time code since midnight. The sample count is based on the sample
            'frequency specified in the format chunk.
            _Riff.bext.TimeReferenceLow = _Reader.ReadUInt32
            _Riff.bext.TimeReferenceHigh = _Reader.ReadUInt32
            _Riff.bext.Version = _Reader.ReadByte
            '-------------------------------------------------------------------------
            'For version 1 only, the UMID is stored in the bext chunk.
            _Riff.bext.umid.UniversalLabel = _Reader.ReadChars(UMID_UNIVERSAL_LABEL_SIZE)
            _Riff.bext.umid.Length = _Reader.ReadByte
            _Riff.bext.umid.InstanceNumber = _Reader.ReadChars(UMID_INSTANCE_NUMBER_SIZE)
            _Riff.bext.umid.MaterialNumber = _Reader.ReadChars(UMID_MATERIAL_NUMBER_SIZE)
            _Riff.bext.umid.TimeDate = _Reader.ReadChars(UMID_TIME_DATE_SIZE)
            _Riff.bext.umid.SpatialCoordinates = _Reader.ReadChars(UMID_SPATIAL_COORDINATES_SIZE)
            _Riff.bext.umid.Country = _Reader.ReadChars(UMID_COUNTRY_SIZE)
            _Riff.bext.umid.Organization = _Reader.ReadChars(UMID_ORGANIZATION_SIZE)
            _Riff.bext.umid.User = _Reader.ReadChars(UMID_USER_SIZE)
            'Reserved for future expansion.
            _Riff.bext.Reserved = _Reader.ReadBytes(BEXT_RESERVED_SIZE)
            '-------------------------------------------------------------------------

            'Zero or more ASCII coding parameters separated by CR/LF and terminated with CR/LF. 
            If size > BEXT_BASE_SIZE Then
                'Skip one byte and then copy the rest to string.
                _Reader.ReadByte()
                ' The fixed fields read above total 601 bytes: 256 + 32 + 32 + 10 + 8 of text, 4 +
                ' 4 of time reference, 1 of version, 64 of UMID and 190 reserved. The one skipped
                ' byte brings the position to BEXT_BASE_SIZE (602). The coding history is
                ' everything from there to the declared end. For example, a size of 700 gives 98
                ' characters, cut short if the stream ends first.
                _Riff.bext.CodingHistory = New String(ReadCharsWithinStream(CLng(size) - BEXT_BASE_SIZE))
            End If

            Return True

        Catch end_Of_File As EndOfStreamException
            Return False
        Catch format_error As FormatException
            Return False
        Catch object_Error As NullReferenceException
            Return False
        End Try

    End Function

    ''' <summary>
    ''' This reads the 64-byte UMID layout and returns False when the stream ends first.
    ''' </summary>
    Private Function GetUmidData() As Boolean

        'Umid chunk is structured as shown below.
        'Members' name help explains what information is stored in variable.
        Try
            _Riff.umid.UniversalLabel = _Reader.ReadChars(UMID_UNIVERSAL_LABEL_SIZE)
            _Riff.umid.Length = _Reader.ReadByte()
            _Riff.umid.InstanceNumber = _Reader.ReadChars(UMID_INSTANCE_NUMBER_SIZE)
            _Riff.umid.MaterialNumber = _Reader.ReadChars(UMID_MATERIAL_NUMBER_SIZE)
            _Riff.umid.TimeDate = _Reader.ReadChars(UMID_TIME_DATE_SIZE)
            _Riff.umid.SpatialCoordinates = _Reader.ReadChars(UMID_SPATIAL_COORDINATES_SIZE)
            _Riff.umid.CountryCode = _Reader.ReadChars(UMID_COUNTRY_SIZE)
            _Riff.umid.OrganizationCode = _Reader.ReadChars(UMID_ORGANIZATION_SIZE)
            _Riff.umid.UserCode = _Reader.ReadChars(UMID_USER_SIZE)

            Return True

        Catch end_Of_File As EndOfStreamException
            Return False
        Catch format_error As FormatException
            Return False
        Catch object_Error As NullReferenceException
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Fields must be read in this exact file order, because every read advances the reader. Text
    ''' past CART_BASE_SIZE becomes TagText, clamped at the stream end.
    ''' </summary>
    Private Function GetCartData(ByVal size As UInt32) As Boolean

        'Cart chunk is structured as shown below.
        'Members' name help explains what information is stored in variable.
        Try
            _Riff.cart.Version = _Reader.ReadChars(CART_VER_SIZE)
            _Riff.cart.Title = _Reader.ReadChars(CART_STRING_SIZE)
            _Riff.cart.Artist = _Reader.ReadChars(CART_STRING_SIZE)
            _Riff.cart.CutNum = _Reader.ReadChars(CART_STRING_SIZE)
            _Riff.cart.ClientId = _Reader.ReadChars(CART_STRING_SIZE)
            _Riff.cart.Category = _Reader.ReadChars(CART_STRING_SIZE)
            _Riff.cart.Classification = _Reader.ReadChars(CART_STRING_SIZE)
            _Riff.cart.OutCue = _Reader.ReadChars(CART_STRING_SIZE)
            _Riff.cart.StartDate = _Reader.ReadChars(DATE_SIZE)
            _Riff.cart.StartTime = _Reader.ReadChars(TIME_SIZE)
            _Riff.cart.EndDate = _Reader.ReadChars(DATE_SIZE)
            _Riff.cart.EndTime = _Reader.ReadChars(TIME_SIZE)
            _Riff.cart.ProducerAppId = _Reader.ReadChars(CART_STRING_SIZE)
            _Riff.cart.ProducerAppVersion = _Reader.ReadChars(CART_STRING_SIZE)
            _Riff.cart.UserDef = _Reader.ReadChars(CART_STRING_SIZE)
            _Riff.cart.dwLevelReference = _Reader.ReadUInt32
            ' Each timer is a usage value then a time value, 8 bytes per timer and 64 for all
            ' eight.
            For I As Int32 = 0 To CART_TIMERS - 1
                _Riff.cart.PostTimer(I).dwUsage = _Reader.ReadInt32
                _Riff.cart.PostTimer(I).dwValue = _Reader.ReadInt32
            Next
            _Riff.cart.reserved = _Reader.ReadBytes(CART_RESERVED_SIZE)
            _Riff.cart.Url = _Reader.ReadChars(CART_URL_SIZE)
            'If data beyond the fixed part of the chunk then return it as a string.
            If size > CART_BASE_SIZE Then
                _Riff.cart.TagText = New String(ReadCharsWithinStream(CLng(size) - CART_BASE_SIZE))
            End If

            Return True

        Catch end_Of_File As EndOfStreamException
            Return False
        Catch null_Error As NullReferenceException
            Return False
        Catch format_error As FormatException
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The first 4 bytes are StringSize, and the rest of the declared size is text. For example,
    ''' size 12 gives 8 characters, and a size below 4 gives none.
    ''' </summary>
    Private Function GetDISPData(ByVal size As UInt32) As Boolean

        Try
            'Get string size value.
            _Riff.DISP.StringSize = _Reader.ReadUInt32
            'Read the rest of the chunk as the description.
            _Riff.DISP.Description = ReadCharsWithinStream(CLng(size) - 4)

            Return (True)

        Catch end_Of_File As EndOfStreamException
            Return False
        Catch null_Error As NullReferenceException
            Return False
        Catch format_error As FormatException
            Return False
        End Try

    End Function

    ''' <summary>
    ''' This walks the INFO items of a LIST body, starting with the reader at the body start. For
    ''' any other list type it returns True after reading the 4-character type only. It returns
    ''' False only when the body is too small for the type or a read fails.
    ''' </summary>
    Private Function GetLISTData(ByVal size As UInt32) As Boolean

        Dim I As Int32, chunk_start As Int64, data_start As Int64, list_end As Int64, infoItemsSize As Int32
        Dim listType As Char()

        Try
            'Clear any previous chunk information.
            I = 0
            'Reset current chunk start.
            chunk_start = _Reader.BaseStream.Position
            'Find chunk end..
            list_end = _Reader.BaseStream.Position + size

            'Save start of where size value was saved in chunk so that if this chunk is invalid this value may be used.
            data_start = _Reader.BaseStream.Position
            'If enough space for id go ahead and save it.
            If data_start + 4 <= list_end Then
                'Read chunk id(4),...
                listType = _Reader.ReadChars(4)
                'Increment current chunk start by size of element just read. This tracks current file position within
                'chunk boundries.
                data_start += 4
                'If not INFO header then exit the function because it is an optional chunk.
                If Not (New String(listType) = New String(_Id_INFO)) Then
                    ' Returning True lets AnalyzeFile record the chunk and skip its body without
                    ' reading the items.
                    Return True
                Else
                    'Save list id and go on.
                    _Riff.LIST.Info_Id = listType
                End If
            Else
                Return False
            End If

            ' At most MAX_INFO_ITEMS - 1 (33) items are stored, though the array has 35 slots. The
            ' walk also stops at the first item whose header or data would cross list_end, or
            ' whose size is negative. Each stored item advances data_start by 8 + size, plus the
            ' pad byte after an odd size, e.g. an item of size 11 moves it 20 bytes. Items past the
            ' cap stay unread, and AnalyzeFile still moves past the whole chunk.
            While I < MAX_INFO_ITEMS - 1 And data_start < chunk_start + size
                'Check for enough bytes for id and if id is valid, then continue...
                If data_start + 4 <= list_end Then
                    _Riff.LIST.InfoItem(I).InfoId = _Reader.ReadChars(4)
                    'Increment current chunk start by size of element just read. This tracks current file position within
                    'chunk boundries.
                    data_start += 4
                    If Not String.IsNullOrEmpty(New String(_Riff.LIST.InfoItem(I).InfoId)) Then
                        'Check for enough bytes for size and if valid then continue...
                        If data_start + 4 <= list_end Then
                            ' Size is a signed Int32, so a value with the high bit set reads
                            ' negative and ends the walk at the check below.
                            _Riff.LIST.InfoItem(I).Size = _Reader.ReadInt32
                            'Increment current chunk start by size of element just read.
                            data_start += 4
                            'Check for enough bytes for the data.
                            If _Riff.LIST.InfoItem(I).Size >= 0 AndAlso data_start + _Riff.LIST.InfoItem(I).Size <= list_end Then
                                ' Data keeps any trailing nulls exactly as read. The Wave text
                                ' getters cut it at the first null.
                                _Riff.LIST.InfoItem(I).Data = ReadCharsWithinStream(_Riff.LIST.InfoItem(I).Size)
                                'Increment current chunk start by size of element just read.
                                data_start += _Riff.LIST.InfoItem(I).Size
                                ' An odd-sized item is followed by a pad byte its size does not count.
                                If _Riff.LIST.InfoItem(I).Size Mod 2 = 1 AndAlso data_start < list_end Then
                                    _Reader.ReadByte()
                                    data_start += 1
                                End If
                                'Increment total length of the data read.
                                infoItemsSize += _Riff.LIST.InfoItem(I).Size
                                I = I + 1
                            Else
                                Exit While
                            End If
                        Else
                            Exit While
                        End If
                    Else
                        'Exit subroutine at end of list.
                        Exit While
                    End If
                Else
                    Exit While
                End If
            End While

            Return True

        Catch end_Of_File As EndOfStreamException
            Return False
        Catch null_Error As NullReferenceException
            Return False
        Catch format_error As FormatException
            Return False
        End Try

    End Function

    ''' <summary>
    ''' _Riff is not touched here. OpenFile calls _Riff.Initialize just before this.
    ''' </summary>
    Private Sub ResetVariables()

        'Reset header tags present indicator to not present.
        _RiffFileSize = 0
        _FileReadError = False
        _CorruptWaveFile = False
        _RiffHeaderPresent = False
        _WaveHeaderPresent = False
        _EndChunkCount = 0
        _ChunkName.Clear()
        _ChunkPosition.Clear()
        _ChunkSize.Clear()
        'Files properties section.
        _BextDescription = ""
        _BextOriginator = ""
        _BextOriginatorReference = ""
        _BextOriginationDate = ""
        _BextOriginationTime = ""
        _BextCodingHistory = ""
        'Files properties section.
        _CartTitle = ""
        _CartArtist = ""
        _CartCutNum = ""
        _CartClientId = ""
        _CartCategory = ""
        _CartClassification = ""
        _CartOutCue = ""
        _CartStartDate = ""
        _CartStartTime = ""
        _CartEndDate = ""
        _CartEndTime = ""
        _CartProducerAppId = ""
        _CartProducerAppVersion = ""
        _CartUserDefined = ""
        _CartUrl = ""
        _CartTagText = ""

        ' The timer lists are only emptied here. The next get refills them from the cart chunk.
        _CartPostTimerUsage.Clear()
        _CartPostTimerValue.Clear()

        _FmtExists = False
        _FactExists = False
        _DataExists = False
        _BextExists = False
        _CartExists = False
        _MextExists = False
        _UmidExists = False
        _DispExists = False
        _ListExists = False

    End Sub

    'Checks for a valid chunk Id where valid chunk id is defined as ASCII when
    'interpreted as characters. This code assumes that the system reading this file
    'is little-endian.
    Private Shared Function ReturnValidChunkIdAsText(ByVal id As UInt32, ByVal size As UInt32) As String

        ' This accepts ids made of letters or digits, starting with one and followed only by
        ' trailing spaces. For example, "abc " is accepted, while " abc", "a bc" and "ab-c" return
        ' "". AnalyzeFile treats "" as not a chunk.
        Const BYTES As Int32 = 4
        Dim characterArray As Byte()
        Dim space As Boolean
        Dim alphaNumeric As Boolean
        Dim tempString As String

        ' characterArray(0) receives the low byte of id. The id was read little-endian, so that is
        ' the first byte in the file and the string below keeps file order.
        characterArray = New Byte(BYTES) {}
        space = False
        alphaNumeric = False

        'Order bytes in little-endian mode.
        characterArray(0) = CByte(id And 255UL)
        id = CUInt(id / 256)
        characterArray(1) = CByte(id And 255UL)
        id = CUInt(id / 256)
        characterArray(2) = CByte(id And 255UL)
        id = CUInt(id / 256)
        characterArray(3) = CByte(id And 255UL)

        'Create a string from the bytes that were read in and returns it as well so that
        'it may be checked for a valid chunk id.
        tempString = Chr(characterArray(0)) & Chr(characterArray(1)) & Chr(characterArray(2)) & Chr(characterArray(3))

        'The chunk name must be composed of either space(32) alpha(65-90, 97-122) or numeric(48-57) to be considered
        'a valid chunk name. Only trailing spaces may follow the characters.
        For I As Int32 = 0 To BYTES - 1
            'Check for valid and correctly ordered characters.
            Select Case characterArray(I)

                ' A letter or digit after a space rejects the id, because spaces may only trail.
                Case Asc("0") To Asc("9"), Asc("A") To Asc("Z"), Asc("a") To Asc("z")
                    'The character is within 0-9, a-z or A-Z.
                    'Check for any trailing spaces.
                    If space Then
                        'No character may follow a space.
                        Return ""
                    Else
                        'At least one alpha numeric value has been found.
                        alphaNumeric = True
                    End If
                    'End of check for valid character.
                Case 32
                    'Check for leading space.
                    If Not alphaNumeric Then
                        'A leading space is not allowed, the name should include at least one character (A-Z or 0-9).
                        Return ""
                    Else
                        'A trailing space has been found.
                        space = True
                    End If
                Case Else
                    'The string is not A-Z, a-z, 0-9 or space (32)
                    Return ""
            End Select
        Next I 'End of: reading  bytes

        'Return invalid id if size was not positive.
        If size < 0 Then
            Return ""
        Else
            'return the valid chunk name as a string.
            Return tempString
        End If

    End Function

#End Region

#Region " Private Members "

    Private _Reader As BinaryReader
    Private _Stream As FileStream
    Private _Riff As New RiffType
    Private _FileName As String

#End Region

End Class
