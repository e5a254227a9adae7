Imports System.Runtime.InteropServices

''' <summary>
''' Marked not CLS-compliant because most public constants here are UShort or UInteger, and unsigned
''' types are outside the CLS. Languages without unsigned types may be unable to use them directly.
''' </summary>
<CLSCompliant(False)> Public Module ApiConstants
#Region "API CONSTANTS"
#Region "Codecs"

    '/* flags for wFormatTag field of WAVEFORMAT */
    Public Const WAVE_FORMAT_UNKNOWN As UShort = &H0
    ''' <summary>
    ''' Format tags are 16-bit wFormatTag values and the list mixes decimal and hex literals. For
    ''' example, WAVE_FORMAT_MPEG = 80 is &amp;H50 and WAVE_FORMAT_MPEGLAYER3 = 85 is &amp;H55, so
    ''' compare by value, not by how a literal is written.
    ''' </summary>
    Public Const WAVE_FORMAT_PCM As UShort = 1
    ' /* Microsoft Corporation */
    Public Const WAVE_FORMAT_ADPCM As UShort = 2
    ' /* Microsoft Corporation */
    Public Const WAVE_FORMAT_IEEE_FLOAT As UShort = 3
    ' /* Microsoft Corporation */
    Public Const WAVE_FORMAT_VSELP As UShort = 4
    ' /* Compaq Computer Corp. */
    Public Const WAVE_FORMAT_IBM_CVSD As UShort = 5
    '/* IBM Corporation */
    Public Const WAVE_FORMAT_ALAW As UShort = 6
    '/* Microsoft Corporation */
    Public Const WAVE_FORMAT_MULAW As UShort = 7
    '/* Microsoft Corporation */
    Public Const WAVE_FORMAT_DTS As UShort = 8
    '/* Microsoft Corporation */
    Public Const WAVE_FORMAT_DRM As UShort = 9
    '/* Microsoft Corporation */
    Public Const WAVE_FORMAT_WMAVOICE9 As UShort = 10
    '/* Microsoft Corporation */
    Public Const WAVE_FORMAT_WMAVOICE10 As UShort = 11
    '/* Microsoft Corporation */
    Public Const WAVE_FORMAT_OKI_ADPCM As UShort = &H10
    ' /* Dialogic Corporation */
    Public Const WAVE_FORMAT_DVI_ADPCM As UShort = &H11
    ' /* Intel Corporation */
    Public Const WAVE_FORMAT_IMA_ADPCM As UShort = (WAVE_FORMAT_DVI_ADPCM)
    '/*  Intel Corporation */
    Public Const WAVE_FORMAT_MEDIASPACE_ADPCM As UShort = &H12
    '/* Videologic */
    Public Const WAVE_FORMAT_SIERRA_ADPCM As UShort = &H13
    '/* Sierra Semiconductor Corp */
    Public Const WAVE_FORMAT_G723_ADPCM As UShort = &H14
    '/* Antex Electronics Corporation */
    Public Const WAVE_FORMAT_DIGISTD As UShort = &H15
    '/* DSP Solutions, Inc. */
    Public Const WAVE_FORMAT_DIGIFIX As UShort = &H16
    '/* DSP Solutions, Inc. */
    Public Const WAVE_FORMAT_DIALOGIC_OKI_ADPCM As UShort = &H17
    '/* Dialogic Corporation */
    Public Const WAVE_FORMAT_MEDIAVISION_ADPCM As UShort = &H18
    '/* Media Vision, Inc. */
    Public Const WAVE_FORMAT_CU_CODEC As UShort = &H19
    '/* Hewlett-Packard Company */
    Public Const WAVE_FORMAT_YAMAHA_ADPCM As UShort = &H20
    ' /* Yamaha Corporation of America */
    Public Const WAVE_FORMAT_SONARC As UShort = &H21
    '/* Speech Compression */
    Public Const WAVE_FORMAT_DSPGROUP_TRUESPEECH As UShort = &H22
    ' /* DSP Group, Inc */
    Public Const WAVE_FORMAT_ECHOSC1 As UShort = &H23
    '/* Echo Speech Corporation */
    Public Const WAVE_FORMAT_AUDIOFILE_AF36 As UShort = &H24
    '/* Virtual Music, Inc. */
    Public Const WAVE_FORMAT_APTX As UShort = &H25
    ' /* Audio Processing Technology */
    Public Const WAVE_FORMAT_AUDIOFILE_AF10 As UShort = &H26
    '/* Virtual Music, Inc. */
    Public Const WAVE_FORMAT_PROSODY_1612 As UShort = &H27
    ' /* Aculab plc */
    Public Const WAVE_FORMAT_LRC As UShort = &H28
    ' /* Merging Technologies S.A. */
    Public Const WAVE_FORMAT_DOLBY_AC2 As UShort = &H30
    '/* Dolby Laboratories */
    Public Const WAVE_FORMAT_GSM610 As UShort = &H31
    ' /* Microsoft Corporation */
    Public Const WAVE_FORMAT_MSNAUDIO As UShort = &H32
    '/* Microsoft Corporation */
    Public Const WAVE_FORMAT_ANTEX_ADPCME As UShort = &H33
    '/* Antex Electronics Corporation */
    Public Const WAVE_FORMAT_CONTROL_RES_VQLPC As UShort = &H34
    '/* Control Resources Limited */
    Public Const WAVE_FORMAT_DIGIREAL As UShort = &H35
    ' /* DSP Solutions, Inc. */
    Public Const WAVE_FORMAT_DIGIADPCM As UShort = &H36
    ' /* DSP Solutions, Inc. */
    Public Const WAVE_FORMAT_CONTROL_RES_CR10 As UShort = &H37
    '/* Control Resources Limited */
    Public Const WAVE_FORMAT_NMS_VBXADPCM As UShort = &H38
    ' /* Natural MicroSystems */
    Public Const WAVE_FORMAT_CS_IMAADPCM As UShort = &H39
    '/* Crystal Semiconductor IMA ADPCM */
    Public Const WAVE_FORMAT_ECHOSC3 As UShort = &H3A
    '/* Echo Speech Corporation */
    Public Const WAVE_FORMAT_ROCKWELL_ADPCM As UShort = &H3B
    '/* Rockwell International */
    Public Const WAVE_FORMAT_ROCKWELL_DIGITALK As UShort = &H3C
    '/* Rockwell International */
    Public Const WAVE_FORMAT_XEBEC As UShort = &H3D
    ' /* Xebec Multimedia Solutions Limited */
    Public Const WAVE_FORMAT_G721_ADPCM As UShort = &H40
    '/* Antex Electronics Corporation */
    Public Const WAVE_FORMAT_G728_CELP As UShort = &H41
    '/* Antex Electronics Corporation */
    Public Const WAVE_FORMAT_MSG723 As UShort = &H42
    ' /* Microsoft Corporation */
    Public Const WAVE_FORMAT_MPEG As UShort = 80
    '/* Microsoft Corporation */
    Public Const WAVE_FORMAT_RT24 As UShort = 82
    ' /* InSoft, Inc. */
    Public Const WAVE_FORMAT_PAC As UShort = 83
    ' /* InSoft, Inc. */
    Public Const WAVE_FORMAT_MPEGLAYER3 As UShort = 85
    ' /* ISO/MPEG Layer3 Format Tag */
    Public Const WAVE_FORMAT_LUCENT_G723 As UShort = 89
    '/* Lucent Technologies */
    Public Const WAVE_FORMAT_CIRRUS As UShort = 96
    ' /* Cirrus Logic */
    Public Const WAVE_FORMAT_ESPCM As UShort = 97
    '/* ESS Technology */
    Public Const WAVE_FORMAT_VOXWARE As UShort = 98
    '/* Voxware Inc */
    Public Const WAVE_FORMAT_CANOPUS_ATRAC As UShort = 99
    '/* Canopus, co., Ltd. */
    Public Const WAVE_FORMAT_G726_ADPCM As UShort = 100
    ' /* APICOM */
    Public Const WAVE_FORMAT_G722_ADPCM As UShort = 101
    '/* APICOM */
    Public Const WAVE_FORMAT_DSAT_DISPLAY As UShort = 103
    '/* Microsoft Corporation */
    Public Const WAVE_FORMAT_VOXWARE_BYTE_ALIGNED As UShort = 105
    '/* Voxware Inc */
    Public Const WAVE_FORMAT_VOXWARE_AC8 As UShort = 112
    ' /* Voxware Inc */
    Public Const WAVE_FORMAT_VOXWARE_AC10 As UShort = 113
    ' /* Voxware Inc */
    Public Const WAVE_FORMAT_VOXWARE_AC16 As UShort = 114
    ' /* Voxware Inc */
    Public Const WAVE_FORMAT_VOXWARE_AC20 As UShort = 115
    ' /* Voxware Inc */
    Public Const WAVE_FORMAT_VOXWARE_RT24 As UShort = 116
    ' /* Voxware Inc */
    Public Const WAVE_FORMAT_VOXWARE_RT29 As UShort = 117
    ' /* Voxware Inc */
    Public Const WAVE_FORMAT_VOXWARE_RT29HW As UShort = 118
    ' /* Voxware Inc */
    Public Const WAVE_FORMAT_VOXWARE_VR12 As UShort = 119
    '/* Voxware Inc */
    Public Const WAVE_FORMAT_VOXWARE_VR18 As UShort = 120
    '/* Voxware Inc */
    Public Const WAVE_FORMAT_VOXWARE_TQ40 As UShort = 121
    ' /* Voxware Inc */
    Public Const WAVE_FORMAT_SOFTSOUND As UShort = 128
    '/* Softsound, Ltd. */
    Public Const WAVE_FORMAT_VOXWARE_TQ60 As UShort = 129
    '/* Voxware Inc */
    Public Const WAVE_FORMAT_MSRT24 As UShort = 130
    ' /* Microsoft Corporation */
    Public Const WAVE_FORMAT_G729A As UShort = 131
    ' /* AT&T Labs, Inc. */
    Public Const WAVE_FORMAT_MVI_MVI2 As UShort = 132
    '/* Motion Pixels */
    Public Const WAVE_FORMAT_DF_G726 As UShort = 133
    '/* DataFusion Systems (Pty) (Ltd) */
    Public Const WAVE_FORMAT_DF_GSM610 As UShort = 134
    ' /* DataFusion Systems (Pty) (Ltd) */
    Public Const WAVE_FORMAT_ISIAUDIO As UShort = 136
    ' /* Iterated Systems, Inc. */
    Public Const WAVE_FORMAT_ONLIVE As UShort = 137
    ' /* OnLive! Technologies, Inc. */
    Public Const WAVE_FORMAT_SBC24 As UShort = 145
    ' /* Siemens Business Communications Sys */
    Public Const WAVE_FORMAT_DOLBY_AC3_SPDIF As UShort = 146
    ' /* Sonic Foundry */
    Public Const WAVE_FORMAT_MEDIASONIC_G723 As UShort = 147
    '/* MediaSonic */
    Public Const WAVE_FORMAT_PROSODY_8KBPS As UShort = 148
    '/* Aculab plc */
    Public Const WAVE_FORMAT_ZYXEL_ADPCM As UShort = 151
    ' /* ZyXEL Communications, Inc. */
    Public Const WAVE_FORMAT_PHILIPS_LPCBB As UShort = 152
    '/* Philips */
    Public Const WAVE_FORMAT_PACKED As UShort = 153
    ' /* Studer Professional Audio AG */
    Public Const WAVE_FORMAT_MALDEN_PHONYTALK As UShort = 160
    ' /* Malden Electronics Ltd. */
    Public Const WAVE_FORMAT_RHETOREX_ADPCM As UShort = &H100
    ' /* Rhetorex Inc */
    Public Const WAVE_FORMAT_IRAT As UShort = &H101
    ' /* BeCubed Software Inc. */
    Public Const WAVE_FORMAT_VIVO_G723 As UShort = &H111
    ' /* Vivo Software */
    Public Const WAVE_FORMAT_VIVO_SIREN As UShort = &H112
    '/* Vivo Software */
    Public Const WAVE_FORMAT_DIGITAL_G723 As UShort = &H123
    '/* Digital Equipment Corporation */
    Public Const WAVE_FORMAT_SANYO_LD_ADPCM As UShort = &H125
    '/* Sanyo Electric Co., Ltd. */
    Public Const WAVE_FORMAT_SIPROLAB_ACEPLNET As UShort = &H130
    ' /* Sipro Lab Telecom Inc. */
    Public Const WAVE_FORMAT_SIPROLAB_ACELP4800 As UShort = &H131
    '/* Sipro Lab Telecom Inc. */
    Public Const WAVE_FORMAT_SIPROLAB_ACELP8V3 As UShort = &H132
    '/* Sipro Lab Telecom Inc. */
    Public Const WAVE_FORMAT_SIPROLAB_G729 As UShort = &H133
    '/* Sipro Lab Telecom Inc. */
    Public Const WAVE_FORMAT_SIPROLAB_G729A As UShort = &H134
    '/* Sipro Lab Telecom Inc. */
    Public Const WAVE_FORMAT_SIPROLAB_KELVIN As UShort = &H135
    '/* Sipro Lab Telecom Inc. */
    Public Const WAVE_FORMAT_G726ADPCM As UShort = &H140
    ' /* Dictaphone Corporation */
    Public Const WAVE_FORMAT_QUALCOMM_PUREVOICE As UShort = &H150
    '/* Qualcomm, Inc. */
    Public Const WAVE_FORMAT_QUALCOMM_HALFRATE As UShort = &H151
    '/* Qualcomm, Inc. */
    Public Const WAVE_FORMAT_TUBGSM As UShort = &H155
    ' /* Ring Zero Systems, Inc. */
    Public Const WAVE_FORMAT_MSAUDIO1 As UShort = &H160
    ' /* Microsoft Corporation */
    Public Const WAVE_FORMAT_WMAUDIO2 As UShort = &H161
    ' /* Microsoft Corporation */
    Public Const WAVE_FORMAT_WMAUDIO3 As UShort = &H162
    '/* Microsoft Corporation */
    Public Const WAVE_FORMAT_WMAUDIO_LOSSLESS As UShort = &H163
    '/* Microsoft Corporation */
    Public Const WAVE_FORMAT_WMASPDIF As UShort = &H164
    '/* Microsoft Corporation */
    Public Const WAVE_FORMAT_UNISYS_NAP_ADPCM As UShort = &H170
    ' /* Unisys Corp. */
    Public Const WAVE_FORMAT_UNISYS_NAP_ULAW As UShort = &H171
    '/* Unisys Corp. */
    Public Const WAVE_FORMAT_UNISYS_NAP_ALAW As UShort = &H172
    '/* Unisys Corp. */
    Public Const WAVE_FORMAT_UNISYS_NAP_16K As UShort = &H173
    '/* Unisys Corp. */
    Public Const WAVE_FORMAT_CREATIVE_ADPCM As UShort = &H200
    ' /* Creative Labs, Inc */
    Public Const WAVE_FORMAT_CREATIVE_FASTSPEECH8 As UShort = &H202
    '/* Creative Labs, Inc */
    Public Const WAVE_FORMAT_CREATIVE_FASTSPEECH10 As UShort = &H203
    '/* Creative Labs, Inc */
    Public Const WAVE_FORMAT_UHER_ADPCM As UShort = &H210
    ' /* UHER informatic GmbH */
    Public Const WAVE_FORMAT_QUARTERDECK As UShort = &H220
    ' /* Quarterdeck Corporation */
    Public Const WAVE_FORMAT_ILINK_VC As UShort = &H230
    ' /* I-link Worldwide */
    Public Const WAVE_FORMAT_RAW_SPORT As UShort = &H240
    ' /* Aureal Semiconductor */
    Public Const WAVE_FORMAT_ESST_AC3 As UShort = &H241
    ' /* ESS Technology, Inc. */
    Public Const WAVE_FORMAT_GENERIC_PASSTHRU As UShort = &H249
    Public Const WAVE_FORMAT_IPI_HSX As UShort = &H250
    ' /* Interactive Products, Inc. */
    Public Const WAVE_FORMAT_IPI_RPELP As UShort = &H251
    ' /* Interactive Products, Inc. */
    Public Const WAVE_FORMAT_CS2 As UShort = &H260
    ' /* Consistent Software */
    Public Const WAVE_FORMAT_SONY_SCX As UShort = &H270
    ' /* Sony Corp. */
    Public Const WAVE_FORMAT_FM_TOWNS_SND As UShort = &H300
    ' /* Fujitsu Corp. */
    Public Const WAVE_FORMAT_BTV_DIGITAL As UShort = &H400
    '/* Brooktree Corporation */
    Public Const WAVE_FORMAT_QDESIGN_MUSIC As UShort = &H450
    ' /* QDesign Corporation */
    Public Const WAVE_FORMAT_VME_VMPCM As UShort = &H680
    Public Const WAVE_FORMAT_TPC As UShort = &H681
    Public Const WAVE_FORMAT_OLIGSM As UShort = &H1000
    '/* Ing C. Olivetti & C., S.p.A. */
    Public Const WAVE_FORMAT_OLIADPCM As UShort = &H1001
    ' /* Ing C. Olivetti & C., S.p.A. */
    Public Const WAVE_FORMAT_OLICELP As UShort = &H1002
    '/* Ing C. Olivetti & C., S.p.A. */
    Public Const WAVE_FORMAT_OLISBC As UShort = &H1003
    ' /* Ing C. Olivetti & C., S.p.A. */
    Public Const WAVE_FORMAT_OLIOPR As UShort = &H1004
    ' /* Ing C. Olivetti & C., S.p.A. */
    Public Const WAVE_FORMAT_LH_CODEC As UShort = &H1100
    '/* Lernout & Hauspie */
    Public Const WAVE_FORMAT_NORRIS As UShort = &H1400
    Public Const WAVE_FORMAT_SOUNDSPACE_MUSICOMPRESS As UShort = &H1500
    ''' <summary>
    ''' ADTS tags mark AAC with a header on every frame; RAW tags mark bare AAC frames that need the
    ''' decoder setup supplied separately. Each vendor variant below is a distinct tag for one of
    ''' these two stream kinds.
    ''' </summary>
    Public Const WAVE_FORMAT_MPEG_ADTS_AAC As UShort = &H1600 ' /* ISO/MPEG ADTS AAC */
    Public Const WAVE_FORMAT_MPEG_RAW_AAC As UShort = &H1601 ' /* ISO/MPEG RAW AAC */
    Public Const WAVE_FORMAT_NOKIA_MPEG_ADTS_AAC As UShort = &H1608 ' /* ISO/MPEG ADTS AAC */
    Public Const WAVE_FORMAT_NOKIA_MPEG_RAW_AAC As UShort = &H1609 ' /* ISO/MPEG RAW AAC */
    Public Const WAVE_FORMAT_VODAFONE_MPEG_ADTS_AAC As UShort = &H160A ' /* ISO/MPEG ADTS AAC */
    Public Const WAVE_FORMAT_VODAFONE_MPEG_RAW_AAC As UShort = &H160B ' /* ISO/MPEG RAW AAC */
    Public Const WAVE_FORMAT_DVM As UShort = &H2000
    ' /* FAST Multimedia AG */

    Public Const WAVE_FORMAT_EXTENSIBLE As UShort = 65534
    '/*  0xFFFE (65534)
    '    Use the WAVEFORMATEXTENSIBLE structure
    '    for PCM or new non-PCM formats.
    '*/

    Public Const WAVE_FORMAT_DEVELOPMENT As UShort = &HFFFF

#End Region

#Region "ACM MP3 Constants"
    ''' <summary>
    ''' Layer values are single bits, so Layer 3 is &amp;H4, not 3. Test fdwHEADLayer with And
    ''' rather than treating it as a layer number.
    ''' </summary>
    Public Const ACM_MPEG_LAYER1 As UInteger = &H1
    ' MPEGLAYER3_WAVEFORMAT.fdwHEADLayer
    Public Const ACM_MPEG_LAYER2 As UInteger = &H2
    Public Const ACM_MPEG_LAYER3 As UInteger = &H4
    ''' <summary>
    ''' Mode flags start again at &amp;H1 because they belong to a different field. ACM_MPEG_STEREO
    ''' equals ACM_MPEG_LAYER1 numerically, so only combine flags of the same field.
    ''' </summary>
    Public Const ACM_MPEG_STEREO As UInteger = &H1
    ' MPEGLAYER3_WAVEFORMAT.fdwHEADMode
    Public Const ACM_MPEG_JOINTSTEREO As UInteger = &H2
    Public Const ACM_MPEG_DUALCHANNEL As UInteger = &H4
    Public Const ACM_MPEG_SINGLECHANNEL As UInteger = &H8
    ''' <summary>
    ''' Header flags also start again at &amp;H1 for their own field. ACM_MPEG_ID_MPEG1 (&amp;H10)
    ''' is the highest bit used here.
    ''' </summary>
    Public Const ACM_MPEG_PRIVATEBIT As UInteger = &H1
    ' MPEGLAYER3_WAVEFORMAT.fdwHEADFlags
    Public Const ACM_MPEG_COPYRIGHT As UInteger = &H2
    Public Const ACM_MPEG_ORIGINALHOME As UInteger = &H4
    Public Const ACM_MPEG_PROTECTIONBIT As UInteger = &H8
    Public Const ACM_MPEG_ID_MPEG1 As UInteger = &H10
    ''' <summary>
    ''' Unlike the groups above, these are typed Short and are not independent bits: 3 equals 1 Or
    ''' 2. Compare the emphasis field with = instead of masking it.
    ''' </summary>
    Public Const ACM_MPEG_NOEMPHASIS As Short = &H1
    ' MPEGLAYER3_WAVEFORMAT.wHEADEmphasis
    Public Const ACM_MPEG_5015EMPHASIS As Short = &H2
    Public Const ACM_MPEG_RESERVEDEMPHASIS As Short = &H3
    Public Const ACM_MPEG_CCITJ17EMPHASIS As Short = &H4
#End Region

#Region "MP3 Constants"
    'mpeglayer3waveformat constants
    Public Const MPEGLAYER3_WFX_EXTRA_BYTES As UShort = 12
    ''' <summary>
    ''' Sequential identifiers 0 to 2, so compare them with = rather than as bit flags.
    ''' </summary>
    Public Const MPEGLAYER3_ID_UNKNOWN As UShort = 0
    Public Const MPEGLAYER3_ID_MPEG As UShort = 1
    Public Const MPEGLAYER3_ID_CONSTANTFRAMESIZE As UShort = 2

    ''' <summary>
    ''' ISO padding is 0, so a zero padding field means ISO padding, not "no setting".
    ''' </summary>
    Public Const MPEGLAYER3_FLAG_PADDING_ISO As UInteger = &H0
    Public Const MPEGLAYER3_FLAG_PADDING_ON As UInteger = &H1
    Public Const MPEGLAYER3_FLAG_PADDING_OFF As UInteger = &H2
#End Region

#Region "WMA Codec Constants"

    ''' <summary>
    ''' Shares the value 39 with MM_MSFT_ACM_MSAUDIO1. A lookup keyed on these identifiers cannot
    ''' tell the two apart.
    ''' </summary>
    Public Const MM_MSFT_ACM_WMAUDIO As UShort = 39 '0x27  39
    ''' <summary>
    ''' For PCM within these limits, one sample frame is at most 2 channels × 16 / 8 = 4 bytes.
    ''' </summary>
    Public Const WMAUDIO_BITS_PER_SAMPLE As UShort = 16
    Public Const WMAUDIO_MAX_CHANNELS As UShort = 2

    Public Const MM_MSFT_ACM_MSAUDIO1 As UShort = 39 '0x27  39
    ''' <summary>
    ''' WMAUDIO2 uses its own identifier (101), while MSAUDIO1 reuses 39.
    ''' </summary>
    Public Const MM_MSFT_ACM_WMAUDIO2 As UShort = 101 '0x65  101
    Public Const MSAUDIO1_BITS_PER_SAMPLE As UShort = 16
    Public Const MSAUDIO1_MAX_CHANNELS As UShort = 2
    Public Const WMAUDIO2_BITS_PER_SAMPLE As UShort = 16
    Public Const WMAUDIO2_MAX_CHANNELS As UShort = 2


    ''' <summary>
    ''' Guid cannot be a Const, so these are module fields set when the module is first used.
    ''' Assigning to one changes it for every caller. In each subtype, only Data1 varies and holds
    ''' the format tag; every other field is the same on every line.
    ''' </summary>
    Public KSDATAFORMAT_SUBTYPE_PCM As New Guid(CInt(WAVE_FORMAT_PCM), &H0, &H10, &H80, &H0, &H0, &HAA, &H0, &H38, &H9B, &H71)
    Public KSDATAFORMAT_SUBTYPE_IEEE_FLOAT As New Guid(CInt(WAVE_FORMAT_IEEE_FLOAT), &H0, &H10, &H80, &H0, &H0, &HAA, &H0, &H38, &H9B, &H71)
    Public KSDATAFORMAT_SUBTYPE_DRM As New Guid(CInt(WAVE_FORMAT_DRM), &H0, &H10, &H80, &H0, &H0, &HAA, &H0, &H38, &H9B, &H71)
    Public KSDATAFORMAT_SUBTYPE_ALAW As New Guid(CInt(WAVE_FORMAT_ALAW), &H0, &H10, &H80, &H0, &H0, &HAA, &H0, &H38, &H9B, &H71)
    Public KSDATAFORMAT_SUBTYPE_MULAW As New Guid(CInt(WAVE_FORMAT_MULAW), &H0, &H10, &H80, &H0, &H0, &HAA, &H0, &H38, &H9B, &H71)
    Public KSDATAFORMAT_SUBTYPE_ADPCM As New Guid(CInt(WAVE_FORMAT_ADPCM), &H0, &H10, &H80, &H0, &H0, &HAA, &H0, &H38, &H9B, &H71)
    Public KSDATAFORMAT_SUBTYPE_MPEG As New Guid(CInt(WAVE_FORMAT_MPEG), &H0, &H10, &H80, &H0, &H0, &HAA, &H0, &H38, &H9B, &H71)
    ''' <summary>
    ''' The specifiers are not built from a format tag; the whole value is fixed.
    ''' </summary>
    Public KSDATAFORMAT_SPECIFIER_VC_ID As New Guid(&H73646976, &H674D, &H11D1, &H88, &H6, &H0, &HA0, &HC9, &H3, &H83, &H92)
    Public KSDATAFORMAT_SPECIFIER_WAVEFORMATEX As New Guid(&H5589F81, &HC356S, &H11CE, &HBF, &H1, &H0, &HAA, &H0, &H55, &H59, &H5A)

#End Region

#Region "Speaker Constants"
    ''' <summary>
    ''' One bit per speaker position, combined with Or into a channel mask. Stereo is FRONT_LEFT Or
    ''' FRONT_RIGHT = &amp;H3; adding FRONT_CENTER, LOW_FREQUENCY, BACK_LEFT and BACK_RIGHT gives
    ''' 1+2+4+8+16+32 = &amp;H3F.
    ''' </summary>
    Public Const SPEAKER_FRONT_LEFT As UInteger = &H1
    Public Const SPEAKER_FRONT_RIGHT As UInteger = &H2
    Public Const SPEAKER_FRONT_CENTER As UInteger = &H4
    Public Const SPEAKER_LOW_FREQUENCY As UInteger = &H8
    Public Const SPEAKER_BACK_LEFT As UInteger = &H10
    Public Const SPEAKER_BACK_RIGHT As UInteger = &H20
    Public Const SPEAKER_FRONT_LEFT_OF_CENTER As UInteger = &H40
    Public Const SPEAKER_FRONT_RIGHT_OF_CENTER As UInteger = &H80
    Public Const SPEAKER_BACK_CENTER As UInteger = &H100
    Public Const SPEAKER_SIDE_LEFT As UInteger = &H200
    Public Const SPEAKER_SIDE_RIGHT As UInteger = &H400
    Public Const SPEAKER_TOP_CENTER As UInteger = &H800
    Public Const SPEAKER_TOP_FRONT_LEFT As UInteger = &H1000
    Public Const SPEAKER_TOP_FRONT_CENTER As UInteger = &H2000
    Public Const SPEAKER_TOP_FRONT_RIGHT As UInteger = &H4000
    Public Const SPEAKER_TOP_BACK_LEFT As UInteger = &H8000
    Public Const SPEAKER_TOP_BACK_CENTER As UInteger = &H10000
    Public Const SPEAKER_TOP_BACK_RIGHT As UInteger = &H20000
    ''' <summary>
    ''' Covers bits 18 to 30, everything above SPEAKER_TOP_BACK_RIGHT (bit 17) and below the top
    ''' bit.
    ''' </summary>
    Public Const SPEAKER_RESERVED As UInteger = &H7FFC0000
    ''' <summary>
    ''' Typed Integer, so &amp;H80000000 holds -2147483648. With overflow checks on, CUInt on it
    ''' throws OverflowException instead of yielding the bit pattern.
    ''' </summary>
    Public Const SPEAKER_ALL As Integer = &H80000000
#End Region

#End Region
End Module
