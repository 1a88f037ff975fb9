''' <summary>
''' Holds the shared constants that the rest of the program uses to talk to the controller board and
''' to read the data blocks it exchanges. These cover startup step numbers, single-bit masks and
''' their complements, operating-mode codes, one-letter command codes and the two-character frame
''' markers. They also give block sizes, the cyclic map dimensions, retry limits, attenuation
''' defaults, and the positions of each field inside the configuration, clock, parameter and ID
''' blocks. A default base map is kept as a public byte array. Every member is shared module-wide,
''' so any change here changes the meaning of bytes exchanged with the device.
''' </summary>
Module Globales
#Region "Enums"
    'Transicion del arranque
    Public Const PASO_0 As Integer = 0
    ''' <summary>
    ''' Step values are consecutive integers from PASO_0 (0) to PASO_6 (6), so the next step is
    ''' always the current value plus one.
    ''' </summary>
    Public Const PASO_1 As Integer = 1
    Public Const PASO_2 As Integer = 2
    Public Const PASO_3 As Integer = 3
    Public Const PASO_4 As Integer = 4
    Public Const PASO_5 As Integer = 5
    Public Const PASO_6 As Integer = 6

#Region "Flags. NO MODIFICAR DEFINICIONES, SON DEL ARDUINO"
    ''' <summary>
    ''' There is one mask per bit, from Mask80 (bit 7) down to Mask01 (bit 0); a flag is tested with
    ''' (b And Mask08) &lt;&gt; 0.
    ''' </summary>
    Public Const Mask80 As Byte = &H80
    Public Const Mask40 As Byte = &H40
    Public Const Mask20 As Byte = &H20
    Public Const Mask10 As Byte = &H10
    Public Const Mask08 As Byte = &H8
    Public Const Mask04 As Byte = &H4
    Public Const Mask02 As Byte = &H2
    Public Const Mask01 As Byte = &H1

    ''' <summary>
    ''' Not applied to a Byte constant yields a Byte complement, for example Not &amp;H80 =
    ''' &amp;H7F; And-ing with it clears one bit and keeps the rest, so &amp;HFF And NotMask08 gives
    ''' &amp;HF7.
    ''' </summary>
    Public Const NotMask80 As Byte = Not Mask80
    Public Const NotMask40 As Byte = Not Mask40
    Public Const NotMask20 As Byte = Not Mask20
    Public Const NotMask10 As Byte = Not Mask10
    Public Const NotMask08 As Byte = Not Mask08
    Public Const NotMask04 As Byte = Not Mask04
    Public Const NotMask02 As Byte = Not Mask02
    Public Const NotMask01 As Byte = Not Mask01
#End Region
#End Region

#Region "Modos de funcionamiento del Arduino"
    'Cantidad de modos diferentes
    Public Const MODO_NAFTA As Integer = 1
    ''' <summary>
    ''' Mode codes run from 1 to 13 with no gaps and none at 0, so a received mode byte outside 1 to
    ''' 13 matches none of these constants.
    ''' </summary>
    Public Const MODO_RETRASO As Integer = 2
    Public Const MODO_SOLICITUD As Integer = 3
    Public Const MODO_CONMUTANDO As Integer = 4
    Public Const MODO_CAMBIO As Integer = 5
    Public Const MODO_GAS As Integer = 6
    Public Const MODO_APORTE As Integer = 7
    Public Const MODO_RETORNO As Integer = 8
    Public Const MODO_INYECCION_CONTINUA As Integer = 9
    Public Const MODO_AVERIA As Integer = 10
    Public Const MODO_EMERGENCIA As Integer = 11
    Public Const MODO_EXCLUIR As Integer = 12
    Public Const MODO_PRESION_BAJA As Integer = 13

#End Region

#Region "Comandos para la comunicación con el Nova"
    'Nunca deben iniciar con el valor 16 (Delimitan mensaje)
    Public Const RX_CONFIG As String = "B"
    ''' <summary>
    ''' Each command is a single uppercase ASCII letter ("B" is code 66), so no command's first
    ''' character can equal the framing character 16; received and transmitted commands come in
    ''' adjacent-letter pairs.
    ''' </summary>
    Public Const TX_CONFIG As String = "C"

    Public Const RX_ID As String = "H"
    Public Const TX_ID As String = "I"

    Public Const RX_MAPA As String = "L"
    Public Const TX_MAPA As String = "M"

    ''' <summary>
    ''' Diagnostic, function and clock commands exist only in the transmit direction and have no
    ''' matching receive code.
    ''' </summary>
    Public Const TX_DIAG As String = "E"

    Public Const TX_FUNC As String = "G"

    Public Const TX_RELOJ As String = "Q"

    ''' <summary>
    ''' Task and variation commands exist only in the receive direction.
    ''' </summary>
    Public Const RX_TAREA As String = "T"

    Public Const RX_VARIACION As String = "V"

    'Marco y delimitadores codificación hexadecimal / binario
    'http://www.lookuptables.com/
    Public Const INI_MENSAJE As String = Chr(16) & Chr(2)
    ''' <summary>
    ''' Each marker is two characters: DLE (16) followed by an ASCII control code, STX 2 for start,
    ''' ETX 3 for end, ACK 6, ENQ 5 and EOT 4. Matching must check both characters, because a lone
    ''' 16 is only a prefix.
    ''' </summary>
    Public Const FIN_MENSAJE As String = Chr(16) & Chr(3)
    Public Const ACK_MENSAJE As String = Chr(16) & Chr(6)     'ACK
    Public Const TX_ALIVE As String = Chr(16) & Chr(5)     'ENQ
    Public Const END_COMM As String = Chr(16) & Chr(4)     'EOT

#End Region

#Region "Tamaño en bytes de los datos de configuración"

    ''' <summary>
    ''' Block lengths are in bytes; the configuration and ID blocks are 128 long, so the 1-based
    ''' position constants that reach 128 address their last byte.
    ''' </summary>
    Public Const TamanoId As Short = 128
    Public Const TamanoConf As Short = 128
    ''' <summary>
    ''' The map block is 256 bytes, twice the configuration block.
    ''' </summary>
    Public Const TamanoMapa As Short = 256
    ''' <summary>
    ''' The clock block reserves 32 bytes but only positions 1 to 30 are named below; the parameter
    ''' block reserves 32 and names five.
    ''' </summary>
    Public Const TamanoRel As Short = 32
    Public Const TamanoPar As Short = 32
    ''' <summary>
    ''' Function, task and variation blocks are each 16 bytes.
    ''' </summary>
    Public Const TamanoFun As Short = 16
    Public Const TamanoTar As Short = 16
    Public Const TamanoVar As Short = 16

#End Region

#Region "Tamaño del mapa ciclico (forma física del mapa)"
    ''' <summary>
    ''' 19 columns by 10 rows gives 190 cells in the cyclic map, of which 16 columns per row are the
    ''' ones averaged.
    ''' </summary>
    Public Const CantColumnas As Byte = 19   '1 instantaneo + 1 promedio + 1 reserva + 16 para promediar
    Public Const CantFilas As Byte = 10   '10 filas de RPM asociadas a las columnas
    ''' <summary>
    ''' The injector count is fixed at five here, independent of any count read from the
    ''' configuration block.
    ''' </summary>
    Public Const CountInyectores As Byte = 5
#End Region

#Region "Intentos de tx antes de abortar un pedido"
    ''' <summary>
    ''' Function and diagnostic requests are each retried up to five times before being abandoned.
    ''' </summary>
    Public Const INTENTOS_TX_FUNCION As Byte = 5
    Public Const INTENTOS_TX_DIAGNOSTICO As Byte = 5
#End Region

#Region "Nivel de Atenuación"
    ''' <summary>
    ''' The fine attenuation ceiling of 60 sits above the default attenuation of 55 defined below.
    ''' </summary>
    Public Const ATENUACION_FINA As Integer = 60   'Valor máximo nivel de atenuación fina
    Public Const RELACIONTINYOX_DEFAULT As Integer = 70
#End Region

#Region "Nivel de Atenuación"
    ''' <summary>
    ''' Default attenuation value, 5 below the fine maximum.
    ''' </summary>
    Public Const ATENUACION_DEFAULT As Integer = 55
#End Region

#Region "Linel be CONFIG"
    'Line de conf
    Public Const CCombustible As Integer = 1
    ''' <summary>
    ''' Configuration positions are 1-based and run up to 128, matching TamanoConf; each value is
    ''' one byte at that position.
    ''' </summary>
    Public Const CInyeccion As Integer = 2
    Public Const CTipoInyectores As Integer = 3
    Public Const CPulsosDeRpm As Integer = 4
    Public Const CTipoDeSeñalDeRpm As Integer = 5
    Public Const CPulsoMinimoRpm As Integer = 6
    Public Const CMinimaRpm As Integer = 7
    Public Const CMaximaRpm As Integer = 8
    Public Const COpcionesDeMotor As Integer = 9
    Public Const CTipoDeCambio As Integer = 10
    Public Const CRpmDeCambio As Integer = 11
    Public Const CPresionMinimaDeCambio As Integer = 12
    Public Const CTemperaturaMinimaDeCambio As Integer = 13
    Public Const CRetraso As Integer = 14
    Public Const COpcionesDeFuncionamiento As Integer = 15
    Public Const CTipoMAP As Integer = 16
    Public Const CTipoManometro As Integer = 17
    Public Const CNivelRes As Integer = 18
    Public Const CNivel1_4 As Integer = 19
    Public Const CNivel2_4 As Integer = 20
    Public Const CNivel3_4 As Integer = 21
    Public Const COpcionesDePresion As Integer = 22
    Public Const CTipoLambda As Integer = 23
    Public Const CCorrecionLambda2 As Integer = 24
    Public Const COpcionesDeLambda As Integer = 25
    Public Const CTipoOBD As Integer = 26
    Public Const CCorrecionOBD As Integer = 27
    Public Const COpcionesDeOBD As Integer = 28
    Public Const COpcionesGenerales As Integer = 29
    Public Const CRalenti As Integer = 30
    Public Const CRpmRalentiHi As Integer = 31
    Public Const CRpmRalentiLo As Integer = 32
    ''' <summary>
    ''' Wider values use two adjacent positions with the Hi position first and its Lo position
    ''' immediately after it, for example 33 and 34.
    ''' </summary>
    Public Const CTiempoEnRalentiHi As Integer = 33
    Public Const CTiempoEnRalentiLo As Integer = 34
    Public Const CAlta As Integer = 35
    Public Const CRpmInicioAltaHi As Integer = 36
    Public Const CRpmInicioAltaLo As Integer = 37
    Public Const CRpmFinAltaHi As Integer = 38
    Public Const CRpmFinAltaLo As Integer = 39
    Public Const CPulsoAltaHi As Integer = 40
    Public Const CPulsoAltaLo As Integer = 41
    Public Const CAporteAltaHi As Integer = 42
    Public Const CAporteAltaLo As Integer = 43
    Public Const COpcionesDeAlta As Integer = 44
    Public Const CExtraPulsoForzadoHi As Integer = 45
    Public Const CExtraPulsoForzadoLo As Integer = 46
    Public Const CRpmIgnorarExtraPulsoHi As Integer = 47
    Public Const CRpmIgnorarExtraPulsoLo As Integer = 48
    Public Const COpcionesDeSensibilidad As Integer = 49
    Public Const CDelayHi As Integer = 50
    Public Const CDelayLo As Integer = 51
    Public Const CPeakHi As Integer = 52
    Public Const CPeakLo As Integer = 53
    Public Const CPostPeakHi As Integer = 54
    Public Const CPostPeakLo As Integer = 55
    Public Const CSensibilidad As Integer = 56
    Public Const CPulsoFisicoMinimoHi As Integer = 57
    Public Const CPulsoFisicoMinimoLo As Integer = 58

    ''' <summary>
    ''' From this position on, the numbering continues contiguously up to 63.
    ''' </summary>
    Public Const CPulsoMinimoDeNaftaLo As Integer = 59
    Public Const CCantidadDeInyectores As Integer = 60
    Public Const COpcionesDeSensores As Integer = 61
    Public Const CPeriodoHold As Integer = 62
    Public Const CTrabajoHold As Integer = 63
    ''' <summary>
    ''' Positions 64, 66 to 77, 81 to 82 and 103 to 126 have no named constant here.
    ''' </summary>
    Public Const CAveria0 As Integer = 65
    Public Const CAtenuacionFina As Integer = 78
    Public Const CRelacionTinyOx As Integer = 79
    Public Const CAtenuacion As Integer = 80
    Public Const CFactorPress As Integer = 83
    Public Const CFactorMAP As Integer = 84   '// PRESION / MAP FACTORS
    Public Const CStrongPeakHi As Integer = 85
    Public Const CStrongPeakLo As Integer = 86
    ''' <summary>
    ''' Two tables of eight temperature-correction bytes follow each other, positions 87 to 94 and
    ''' then 95 to 102.
    ''' </summary>
    Public Const CCorreccionTempRed20 As Integer = 87
    Public Const CCorreccionTempRed25 As Integer = 88
    Public Const CCorreccionTempRed30 As Integer = 89
    Public Const CCorreccionTempRed35 As Integer = 90
    Public Const CCorreccionTempRed40 As Integer = 91
    Public Const CCorreccionTempRed50 As Integer = 92
    Public Const CCorreccionTempRed60 As Integer = 93
    Public Const CCorreccionTempRed70 As Integer = 94
    Public Const CCorreccionTempGas0 As Integer = 95
    Public Const CCorreccionTempGas10 As Integer = 96
    Public Const CCorreccionTempGas20 As Integer = 97
    Public Const CCorreccionTempGas30 As Integer = 98
    Public Const CCorreccionTempGas40 As Integer = 99
    Public Const CCorreccionTempGas50 As Integer = 100
    Public Const CCorreccionTempGas60 As Integer = 101
    Public Const CCorreccionTempGas70 As Integer = 102
    ''' <summary>
    ''' The last two bytes of the 128-byte configuration block, 127 and 128, form a Hi/Lo pair.
    ''' </summary>
    Public Const CChkInternoHi As Integer = 127
    Public Const CChkInternoLo As Integer = 128
#End Region

#Region "Linel be RELOJ"
    'line de reloj
    Public Const CRpmHi As Integer = 1
    ''' <summary>
    ''' Clock positions are 1-based and run from 1 to 30, leaving two of the 32 reserved bytes
    ''' unnamed.
    ''' </summary>
    Public Const CRpmLo As Integer = 2
    Public Const CTempGas As Integer = 3
    Public Const CTempRed As Integer = 4
    Public Const CPresion As Integer = 5
    Public Const CMAP As Integer = 6
    Public Const CLambda1 As Integer = 7
    Public Const CLambda2 As Integer = 8
    Public Const CNivel As Integer = 9
    Public Const CModo As Integer = 10
    Public Const CCorrecSlow As Integer = 11
    Public Const CCorrecFast As Integer = 12
    ''' <summary>
    ''' Hi/Lo pairs for the Nafta and Gas readings are interleaved as Nafta1, GasA, Nafta2, Nafta3,
    ''' Nafta4, GasB, GasC, GasD, each occupying two consecutive positions.
    ''' </summary>
    Public Const CNafta1Hi As Integer = 13
    Public Const CNafta1Lo As Integer = 14
    Public Const CGasAHi As Integer = 15
    Public Const CGasALo As Integer = 16
    Public Const CNafta2Hi As Integer = 17
    Public Const CNafta2Lo As Integer = 18
    Public Const CNafta3Hi As Integer = 19
    Public Const CNafta3Lo As Integer = 20
    Public Const CNafta4Hi As Integer = 21
    Public Const CNafta4Lo As Integer = 22
    Public Const CGasBHi As Integer = 23
    Public Const CGasBLo As Integer = 24
    Public Const CGasCHi As Integer = 25
    Public Const CGasCLo As Integer = 26
    Public Const CGasDHi As Integer = 27
    Public Const CGasDLo As Integer = 28
    Public Const CEstadoSeñales As Integer = 29
    Public Const CInyExcluidos As Integer = 30

#End Region

#Region "Linel be PARAMETROS"
    'line de parametros desconocidos por el VB pero conocidos por el arduino
    Public Const CCambio As Integer = 1
    ''' <summary>
    ''' Parameter positions 1 to 5 are used out of the 32 bytes reserved by TamanoPar.
    ''' </summary>
    Public Const CExcluir As Integer = 2
    Public Const CBorrar As Integer = 3
    Public Const CTestEV As Integer = 4
    Public Const CGrabarEepromAlSalir As Integer = 5

#End Region

#Region "Line ID"
    ''' <summary>
    ''' The firmware version is read from position 128, the final byte of the 128-byte ID block.
    ''' </summary>
    Public Const CVersionDeFirmware As Integer = 128
#End Region

    ''' <summary>
    ''' Holds 210 bytes laid out as 21 lines of ten values, fewer than the 256-byte map block. Being
    ''' a shared array field rather than a constant, its elements can be overwritten by any code,
    ''' and every reader sees that same instance.
    ''' </summary>
    Public MapaBase As Byte() = {130, 130, 130, 130, 130, 135, 135, 135, 135, 135,
                                 135, 135, 135, 135, 135, 135, 135, 135, 135, 135,
                                 145, 145, 145, 145, 145, 145, 150, 150, 150, 150,
                                 155, 155, 155, 155, 155, 155, 155, 155, 155, 155,
                                 160, 160, 160, 160, 160, 160, 160, 160, 160, 160,
                                 155, 155, 155, 160, 160, 160, 160, 160, 160, 160,
                                 155, 155, 155, 160, 160, 160, 160, 160, 160, 160,
                                 150, 150, 150, 155, 155, 155, 155, 155, 155, 155,
                                 145, 145, 150, 155, 155, 155, 150, 150, 150, 150,
                                 140, 140, 150, 155, 155, 155, 150, 150, 140, 140,
                                 135, 135, 150, 155, 155, 155, 150, 150, 140, 140,
                                 130, 130, 145, 155, 155, 155, 150, 150, 140, 140,
                                 130, 130, 140, 155, 155, 155, 150, 150, 140, 140,
                                 120, 120, 135, 155, 155, 155, 150, 150, 140, 140,
                                 100, 100, 130, 155, 155, 155, 150, 145, 140, 140,
                                 100, 100, 125, 150, 150, 150, 145, 140, 140, 140,
                                 100, 100, 120, 150, 150, 145, 140, 140, 140, 130,
                                 100, 100, 120, 145, 145, 140, 140, 140, 135, 130,
                                 100, 100, 115, 140, 140, 140, 140, 130, 125, 110,
                                 100, 100, 115, 140, 140, 140, 130, 125, 110, 110,
                                 100, 100, 100, 100, 100, 100, 100, 100, 100, 100}

End Module
