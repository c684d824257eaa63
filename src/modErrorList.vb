' Defines the program's error codes as public named constants, so any code in the project can use
' them by name without qualifying them with the module name. All codes are negative and all but
' one are Integer. They sit in blocks of consecutive values, one block per kind of work, such as
' link and modem handling, panel message checks, diagnostics, defining, displaying, reading and
' requesting statuses, and sending commands. The module has no methods and no state; because each
' member is Const, code that uses one gets its literal value when that code is compiled.
Option Strict Off
Option Explicit On

''' <summary>
''' Every value in the module is distinct, so code that compares a number against one of these names
''' can tell every pair of codes apart; giving a new constant a value already used here would make
''' two names match the same number.
''' </summary>
Module modErrorList

	
	''' <summary>
	''' This is the only Decimal constant and lies outside every Integer block below. Its value is
	''' within the Integer range, so narrowing it to Integer loses nothing, and comparing it with an
	''' Integer widens the Integer to Decimal. It is a separate code from ERR_INVALIDCHECKSUM
	''' further down, and a test against one does not match the other.
	''' </summary>
	Public Const ERR_INVALID_CHECKSUM As Decimal = -2146971163D
	''' <summary>
	''' Connection and link errors run upward by one from -2147216504 to -2147216459, which gives 46
	''' consecutive values, one per constant, with no gaps.
	''' </summary>
	Public Const ERR_INVALID_PASSCODE As Integer = -2147216504
	Public Const ERR_CONNECTION_TERMINATED As Integer = -2147216503
	Public Const ERR_HEARTBEAT_STUCK As Integer = -2147216502
	Public Const ABORT_CONNECTION As Integer = -2147216501
	Public Const ERR_MODEMPREDIAL As Integer = -2147216500
	Public Const ERR_MODEMRESET As Integer = -2147216499
	Public Const ERR_NAK_RESPONSE As Integer = -2147216498
	Public Const ERR_ERRORINSYNC As Integer = -2147216497
	Public Const ERR_INVALID_RPSINDEX As Integer = -2147216496
	Public Const ERR_INVALID_EVENTLOG As Integer = -2147216495
	Public Const ERR_PORTPREP As Integer = -2147216494
	Public Const ERR_MODEM_COMMUNICATE As Integer = -2147216493
	Public Const ERR_ADDSTATUS As Integer = -2147216492
	Public Const ERR_NOCARRIER As Integer = -2147216491
	Public Const ERR_MODEM_INIT As Integer = -2147216490
	Public Const NOT_YET As Integer = -2147216489
	Public Const NO_LOCAL_CONNECTION As Integer = -2147216488
	Public Const ERR_DATALOCK_NOMATCH As Integer = -2147216487
	Public Const ERR_BADPANEL_TYPES As Integer = -2147216486
	Public Const HANGUP_CALLBACK As Integer = -2147216485
    Public Const ERR_CONNECTION_NOT_ESTABLISHED As Integer = -2147216484
    Public Const ERR_NOPHONE As Integer = -2147216483
    Public Const ERR_PANELNOTRESPONDING As Integer = -2147216482
    Public Const ERR_EVENTHANGUP As Integer = -2147216481
    ''' <summary>
    ''' This checksum code belongs to the consecutive link block and has a different value from the
    ''' Decimal ERR_INVALID_CHECKSUM at the top of the module.
    ''' </summary>
    Public Const ERR_INVALIDCHECKSUM As Integer = -2147216480
    Public Const ERR_NAKSEXCEEDED As Integer = -2147216479
    Public Const ERR_WAITFORCHAR As Integer = -2147216478
    Public Const ERR_BAD_TRANSACTION As Integer = -2147216477
    Public Const ERR_WAITSYNC As Integer = -2147216476
    Public Const ERR_BUSY_SIGNAL As Integer = -2147216475
    Public Const ERR_SOCKCOMMUNICATION As Integer = -2147216474
    Public Const ERR_TIMEOUT As Integer = -2147216473
    Public Const ERR_PORTINUSE As Integer = -2147216472
    Public Const ERR_INVALIDHOST As Integer = -2147216471
    Public Const ERR_INCOMINGRINGINGNG As Integer = -2147216470
    Public Const ERR_MODEM_BUSY As Integer = -2147216469
    Public Const ERR_INACTIVITY_TIMEOUT As Integer = -2147216468
    Public Const ERR_CHAR_TIMEOUT As Integer = -2147216467
    Public Const ERR_NOPANELACCT As Integer = -2147216466
    Public Const ERR_UNATTENDED As Integer = -2147216465
    Public Const ERR_ENHANCED_TIMEOUT As Integer = -2147216464
    Public Const ERR_INVALID_REMOTECODE As Integer = -2147216463
    Public Const ERR_INVALID_AGENCYCODE As Integer = -2147216462
    Public Const ERR_BUFFERSIZE_OVERFLOW As Integer = -2147216461
    ''' <summary>
    ''' The two panel-type codes that close this block take the last two values, -2147216460 and
    ''' -2147216459, so the next free value after this block is -2147216458.
    ''' </summary>
    Public Const ERR_BADPANEL_TYPE_7240_SPA As Integer = -2147216460
    Public Const ERR_BADPANEL_TYPE_7240_SPA2 As Integer = -2147216459

    ''' <summary>
    ''' Codes for checks on panel messages run upward from -2147196468, but not every value is used:
    ''' -2147196463 falls between ERR_INVALID_CMD_MOD and ERR_POINT_NOT_BYPASSABLE, and -2147196456
    ''' falls between ERR_SETTING_CHIME and ERR_POINT_UNBYPASSED.
    ''' </summary>
    Public Const ERR_PUT_PANEL_PMFU As Integer = -2147196468
    Public Const ERR_INVALID_PMFU As Integer = -2147196467
    Public Const ERR_INVALID_MSG_LEN As Integer = -2147196466
    Public Const ERR_INVALID_CMD As Integer = -2147196465
    Public Const ERR_INVALID_CMD_MOD As Integer = -2147196464
    ''' <summary>
    ''' No constant in the module has the value -2147196463, so this code is two above
    ''' ERR_INVALID_CMD_MOD.
    ''' </summary>
    Public Const ERR_POINT_NOT_BYPASSABLE As Integer = -2147196462
    Public Const ERR_INVALID_CRC16_CHK As Integer = -2147196461
    Public Const ERR_INVALID_MSG_HEADER As Integer = -2147196460
    Public Const ERR_INVALID_SESSION_ID As Integer = -2147196459
    Public Const ERR_INVALID_DATA As Integer = -2147196458
    Public Const ERR_SETTING_CHIME As Integer = -2147196457
    ''' <summary>
    ''' No constant in the module has the value -2147196456, so this code is two above
    ''' ERR_SETTING_CHIME.
    ''' </summary>
    Public Const ERR_POINT_UNBYPASSED As Integer = -2147196455
    Public Const ERR_INVALID_CHALLENGE As Integer = -2147196454
    Public Const ERR_INVALID_HVKEY As Integer = -2147196453
    Public Const ERR_INVALID_APPLICATION_ID As Integer = -2147196452
    Public Const ERR_ACCESS_DENIED As Integer = -2147196451

    ''' <summary>
    ''' Diagnostic display codes form a short block of seven values from -2147216304 to -2147216298.
    ''' </summary>
    Public Const ERR_PIFGETPARAM As Integer = -2147216304
    Public Const ERR_CUSTOMDISPLAY As Integer = -2147216303
    Public Const ERR_DATETIMEDISPLAY As Integer = -2147216302
    Public Const ERR_GETDIAGCURRENT As Integer = -2147216301
    Public Const ERR_UPDATEDIAG As Integer = -2147216300
    Public Const ERR_REFRESHDIAG As Integer = -2147216299
    Public Const ERR_DISPLAYDIAG As Integer = -2147216298

    ''' <summary>
    ''' The order in the file is not numeric order. These two factory-default codes and the
    ''' status-request codes after them run from -2147196488 to -2147196469, and that range ends
    ''' just below -2147196468, the first panel message code listed above.
    ''' </summary>
    Public Const ERR_FACTDEF As Integer = -2147196488
    Public Const ERR_FACTDEFACK As Integer = -2147196487

    ''' <summary>
    ''' Status-request codes for bells, points, outputs and hubs continue by one from
    ''' ERR_FACTDEFACK. This makes them 18 values, from -2147196486 to -2147196469.
    ''' </summary>
    Public Const ERR_SENDREQFIREBELLSTATUS As Integer = -2147196486
    Public Const ERR_SENDREQUNACKPOINTSSTATUS As Integer = -2147196485
    Public Const ERR_SENDREQPOINTTROUBLESTATUS As Integer = -2147196484
    Public Const ERR_SENDREQPOINTBYSTATUS As Integer = -2147196483
    Public Const ERR_SENDREQPOINTTAMPSTATUS As Integer = -2147196482
    Public Const ERR_SENDREQCHIMESTATUS As Integer = -2147196481
    Public Const ERR_SENDREQPOINTLOWBATSTATUS As Integer = -2147196480
    Public Const ERR_SENDREQPOINTELECSTATUS As Integer = -2147196479
    Public Const ERR_SENDREQPOINTBATTSTATUS As Integer = -2147196478
    Public Const ERR_SENDREQPOINTTRBLESTATUS As Integer = -2147196477
    Public Const ERR_SENDREQPOINTEXTPOWSTATUS As Integer = -2147196476
    Public Const ERR_SENDREQOUTPUTBATTSTATUS As Integer = -2147196475
    Public Const ERR_SENDREQOUTPUTEXTPWRSTATUS As Integer = -2147196474
    Public Const ERR_SENDREQOUTPUTSTATE As Integer = -2147196473
    Public Const ERR_SENDREQCONCENSTATUS As Integer = -2147196472
    Public Const ERR_SENDREQWIREDPOINTEXPSTATUS As Integer = -2147196471
    Public Const ERR_SENDREQWSNHUBSTATUS As Integer = -2147196470
    Public Const ERR_SENDREQCONSTATUS As Integer = -2147196469

    ''' <summary>
    ''' The define, display, diagnostic-update, read, request and status-send blocks start at values
    ''' 100 apart and list targets in the same order, so the same target has the same position in
    ''' each block. For example, zone is -2147216194 here, -2147216094 in display, -2147215994 in
    ''' update, -2147215894 in read, -2147215794 in request and -2147215694 in status-send.
    ''' </summary>
    Public Const ERR_DEFINEPANELPNL As Integer = -2147216204
    Public Const ERR_DEFINEPOINTPNL As Integer = -2147216203
    Public Const ERR_DEFINEAREAPNL As Integer = -2147216202
    Public Const ERR_DEFINEOUTPUTPNL As Integer = -2147216201
    Public Const ERR_DEFINESDIPNL As Integer = -2147216200
    Public Const ERR_DEFINENACRNACPNL As Integer = -2147216199
    Public Const ERR_DEFINEBUSPNL As Integer = -2147216198
    Public Const ERR_DEFINERELAYPNL As Integer = -2147216197
    Public Const ERR_DEFINEMUXPNL As Integer = -2147216196
    Public Const ERR_DEFINEPARTITIONPNL As Integer = -2147216195
    Public Const ERR_DEFINEZONEPNL As Integer = -2147216194
    Public Const ERR_DEFINEDOORSPNL As Integer = -2147216193
    Public Const ERR_DEFINEOPTIONSPNL As Integer = -2147216192
    Public Const ERR_DEFINESYSTEMCONTROLPNL As Integer = -2147216191
    Public Const ERR_DEFINEMASTERZONEPNL As Integer = -2147216190
    Public Const ERR_DEFINEEXPANDEDPOINTSPNL As Integer = -2147216189
    Public Const ERR_DEFINEAREAOPTIONSPNL As Integer = -2147216188
    Public Const ERR_DEFINEKEYPADOPTIONSPNL As Integer = -2147216187
    Public Const ERR_DEFINEFLAGSPNL As Integer = -2147216186

    ''' <summary>
    ''' Display codes copy the define block, each one 100 above its define value; for example
    ''' ERR_DISPLAYPANELSTATUS is -2147216104 against -2147216204. Both blocks end with a flags
    ''' entry at position 19.
    ''' </summary>
    Public Const ERR_DISPLAYPANELSTATUS As Integer = -2147216104
    Public Const ERR_DISPLAYPOINTSTATUS As Integer = -2147216103
    Public Const ERR_DISPLAYAREASTATUS As Integer = -2147216102
    Public Const ERR_DISPLAYOUTPUTSTATUS As Integer = -2147216101
    Public Const ERR_DISPLAYSDISTATUS As Integer = -2147216100
    Public Const ERR_DISPLAYNACRNACSTATUS As Integer = -2147216099
    Public Const ERR_DISPLAYBUSSTATUS As Integer = -2147216098
    Public Const ERR_DISPLAYRELAYSTATUS As Integer = -2147216097
    Public Const ERR_DISPLAYMUXSTATUS As Integer = -2147216096
    Public Const ERR_DISPLAYPARTITIONSTATUS As Integer = -2147216095
    Public Const ERR_DISPLAYZONESTATUS As Integer = -2147216094
    Public Const ERR_DISPLAYDOORSSTATUS As Integer = -2147216093
    Public Const ERR_DISPLAYOPTIONSSTATUS As Integer = -2147216092
    Public Const ERR_DISPLAYSYSTEMCONTROLSTATUS As Integer = -2147216091
    Public Const ERR_DISPLAYMASTERZONESTATUS As Integer = -2147216090
    Public Const ERR_DISPLAYEXPANDEDPOINTSSTATUS As Integer = -2147216089
    Public Const ERR_DISPLAYAREAOPTIONSSTATUS As Integer = -2147216088
    Public Const ERR_DISPLAYKEYPADOPTIONSSTATUS As Integer = -2147216087
    Public Const ERR_DISPLAYFLAGSTATUS As Integer = -2147216086

    ''' <summary>
    ''' This diagnostic-update block follows the same order but ends at -2147215987 with keypad
    ''' options, so it has no flags entry, and -2147215986 is not used anywhere in the module.
    ''' </summary>
    Public Const ERR_UPDATEDIAGPANEL As Integer = -2147216004
    Public Const ERR_UPDATEDIAGPOINT As Integer = -2147216003
    Public Const ERR_UPDATEDIAGAREA As Integer = -2147216002
    Public Const ERR_UPDATEDIAGOUTPUT As Integer = -2147216001
    Public Const ERR_UPDATEDIAGSDI As Integer = -2147216000
    Public Const ERR_UPDATEDIAGNACRNAC As Integer = -2147215999
    Public Const ERR_UPDATEDIAGBUS As Integer = -2147215998
    Public Const ERR_UPDATEDIAGRELAY As Integer = -2147215997
    Public Const ERR_UPDATEDIAGMUX As Integer = -2147215996
    Public Const ERR_UPDATEDIAGPARTITION As Integer = -2147215995
    Public Const ERR_UPDATEDIAGZONE As Integer = -2147215994
    Public Const ERR_UPDATEDIAGDOORS As Integer = -2147215993
    Public Const ERR_UPDATEDIAGOPTIONS As Integer = -2147215992
    Public Const ERR_UPDATEDIAGSYSTEMCONTROL As Integer = -2147215991
    Public Const ERR_UPDATEDIAGMASTERZONE As Integer = -2147215990
    Public Const ERR_UPDATEDIAGEXPANDEDPOINTS As Integer = -2147215989
    Public Const ERR_UPDATEDIAGAREAOPTIONS As Integer = -2147215988
    Public Const ERR_UPDATEDIAGKEYPADOPTIONS As Integer = -2147215987

    ''' <summary>
    ''' Read codes repeat the 19-entry order, including flags at -2147215886, one hundred above the
    ''' matching display code -2147216086.
    ''' </summary>
    Public Const ERR_READPANELSTATUS As Integer = -2147215904
    Public Const ERR_READPOINTSTATUS As Integer = -2147215903
    Public Const ERR_READAREASTATUS As Integer = -2147215902
    Public Const ERR_READOUTPUTSTATUS As Integer = -2147215901
    Public Const ERR_READSDISTATUS As Integer = -2147215900
    Public Const ERR_READNACRNACSTATUS As Integer = -2147215899
    Public Const ERR_READBUSSTATUS As Integer = -2147215898
    Public Const ERR_READRELAYSTATUS As Integer = -2147215897
    Public Const ERR_READMUXSTATUS As Integer = -2147215896
    Public Const ERR_READPARTITIONSTATUS As Integer = -2147215895
    Public Const ERR_READZONESTATUS As Integer = -2147215894
    Public Const ERR_READDOORSSTATUS As Integer = -2147215893
    Public Const ERR_READOPTIONSSTATUS As Integer = -2147215892
    Public Const ERR_READSYSTEMCONTROLSTATUS As Integer = -2147215891
    Public Const ERR_READMASTERZONESTATUS As Integer = -2147215890
    Public Const ERR_READEXPANDEDPOINTSSTATUS As Integer = -2147215889
    Public Const ERR_READAREAOPTIONSSTATUS As Integer = -2147215888
    Public Const ERR_READKEYPADOPTIONSSTATUS As Integer = -2147215887
    Public Const ERR_READFLAGSTATUS As Integer = -2147215886

    ''' <summary>
    ''' Request codes keep the 19-entry order from -2147215804 to -2147215786 and then add two more
    ''' values after the flags entry, which makes 21 constants ending at -2147215784.
    ''' </summary>
    Public Const ERR_SENDREQPANELSTATUS As Integer = -2147215804
    Public Const ERR_SENDREQPOINTSTATUS As Integer = -2147215803
    Public Const ERR_SENDREQAREASTATUS As Integer = -2147215802
    Public Const ERR_SENDREQOUTPUTSTATUS As Integer = -2147215801
    Public Const ERR_SENDREQSDISTATUS As Integer = -2147215800
    Public Const ERR_SENDREQNACRNACSTATUS As Integer = -2147215799
    Public Const ERR_SENDREQBUSSTATUS As Integer = -2147215798
    Public Const ERR_SENDREQRELAYSTATUS As Integer = -2147215797
    Public Const ERR_SENDREQMUXSTATUS As Integer = -2147215796
    Public Const ERR_SENDREQPARTITIONSTATUS As Integer = -2147215795
    Public Const ERR_SENDREQZONESTATUS As Integer = -2147215794
    Public Const ERR_SENDREQDOORSSTATUS As Integer = -2147215793
    Public Const ERR_SENDREQOPTIONSSTATUS As Integer = -2147215792
    Public Const ERR_SENDREQSYSTEMCONTROLSTATUS As Integer = -2147215791
    Public Const ERR_SENDREQMASTERZONESTATUS As Integer = -2147215790
    Public Const ERR_SENDREQEXPANDEDPOINTSSTATUS As Integer = -2147215789
    Public Const ERR_SENDREQAREAOPTIONSSTATUS As Integer = -2147215788
    Public Const ERR_SENDREQKEYPADOPTIONSSTATUS As Integer = -2147215787
    Public Const ERR_SENDREQFLAGTATUS As Integer = -2147215786
    ''' <summary>
    ''' These two request codes take positions 20 and 21 (-2147215785 and -2147215784), which have
    ''' no counterpart in the define, display, update, read or status-send blocks.
    ''' </summary>
    Public Const ERR_SENDREQMICPSTATUS As Integer = -2147215785
    Public Const ERR_SENDREQINTDIAGSTATUS As Integer = -2147215784

    ''' <summary>
    ''' Status-send codes use the same 19-entry order from -2147215704 to -2147215686, so each one
    ''' is 100 above its request code; for example ERR_PANELSTATUSSEND -2147215704 pairs with
    ''' ERR_SENDREQPANELSTATUS -2147215804.
    ''' </summary>
    Public Const ERR_PANELSTATUSSEND As Integer = -2147215704
    Public Const ERR_POINTSTATUSSEND As Integer = -2147215703
    Public Const ERR_AREASTATUSSEND As Integer = -2147215702
    Public Const ERR_OUTPUTSTATUSSEND As Integer = -2147215701
    Public Const ERR_SDISTATUSSEND As Integer = -2147215700
    Public Const ERR_NACRNACSTATUSSEND As Integer = -2147215699
    Public Const ERR_BUSSTATUSSEND As Integer = -2147215698
    Public Const ERR_RELAYSTATUSSEND As Integer = -2147215697
    Public Const ERR_MUXSTATUSSEND As Integer = -2147215696
    Public Const ERR_PARTITIONSTATUSSEND As Integer = -2147215695
    Public Const ERR_ZONESTATUSSEND As Integer = -2147215694
    Public Const ERR_DOORSSTATUSSEND As Integer = -2147215693
    Public Const ERR_OPTIONSSTATUSSEND As Integer = -2147215692
    Public Const ERR_SYSTEMCONTROLSTATUSSEND As Integer = -2147215691
    Public Const ERR_MASTERZONESTATUSSEND As Integer = -2147215690
    Public Const ERR_EXPANDEDPOINTSSTATUSSEND As Integer = -2147215689
    Public Const ERR_AREAOPTIONSSTATUSSEND As Integer = -2147215688
    Public Const ERR_KEYPADOPTIONSSTATUSSEND As Integer = -2147215687
    Public Const ERR_FLAGSTATUSSEND As Integer = -2147215686

    ''' <summary>
    ''' Command codes for bypass, arming, doors, relays, bells, display text and text or location
    ''' requests run by one from -2147215604 to -2147215575, which gives 30 consecutive values. This
    ''' block does not follow the 19-entry order used by the blocks above it.
    ''' </summary>
    Public Const ERR_SENDUNBYPASSPTS As Integer = -2147215604
    Public Const ERR_SENDBYPASSPTS As Integer = -2147215603
    Public Const ERR_SENDENABLEPTS As Integer = -2147215602
    Public Const ERR_SENDDISABLEPTS As Integer = -2147215601
    Public Const ERR_SENDRESETSENSOR As Integer = -2147215600
    Public Const ERR_SENDSILENCEBELL As Integer = -2147215599
    Public Const ERR_SENDWATCHMODEON As Integer = -2147215598
    Public Const ERR_SENDARMSTATE As Integer = -2147215597
    Public Const ERR_SENDCHANGEPARTITIONS As Integer = -2147215596
    Public Const ERR_SENDCHANGEOUTPUT As Integer = -2147215595
    Public Const ERR_SENDCHANGEPOINTS As Integer = -2147215594
    Public Const ERR_SENDRESETRELAY As Integer = -2147215593
    Public Const ERR_SENDSETRELAY As Integer = -2147215592
    Public Const ERR_SENDUNLOCKDOOR As Integer = -2147215591
    Public Const ERR_SENDLOCKDOOR As Integer = -2147215590
    Public Const ERR_SENDSECUREDOOR As Integer = -2147215589
    Public Const ERR_SENDUNSECUREDOOR As Integer = -2147215588
    Public Const ERR_SENDEXITAREA As Integer = -2147215587
    Public Const ERR_SENDPERMINSTANTARM As Integer = -2147215586
    Public Const ERR_SENDPERMDELAYEXIT As Integer = -2147215585
    Public Const ERR_SENDDISARMAREAS As Integer = -2147215584
    Public Const ERR_SENDBELLTEST As Integer = -2147215583
    Public Const ERR_SENDDISPLAY As Integer = -2147215582
    Public Const ERR_SDIDISPLAYTEXT As Integer = -2147215581
    Public Const ERR_SENDLATETOCLOSE As Integer = -2147215580
    Public Const ERR_SENDREQPOINTTEXT As Integer = -2147215579
    Public Const ERR_SENDREQPOINTLOCATION As Integer = -2147215578
    Public Const ERR_SENDREQDETAILEDSDISTATUS As Integer = -2147215577
    Public Const ERR_SENDREQDOORTEXT As Integer = -2147215576
    ''' <summary>
    ''' This is the highest value in the command block and the last constant in the module, so the
    ''' next free value after this block is -2147215574.
    ''' </summary>
    Public Const ERR_SENDINTERNALFLAGS As Integer = -2147215575

End Module
