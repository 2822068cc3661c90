' Gathers the application's fixed text: title, settings file names, codes for language, currency,
' measure and weight, firmware identification codes, unit labels, and localized captions and alarm
' messages. Localized entries are arrays indexed by language. Captions have two languages and
' alarm texts five, so the valid index range depends on which array is read. These are Public
' fields, not constants, so assigning to one changes it for every reader.
Imports System.IO
Imports System.IO.Ports


Module StrModule

    ' CONTSTANT STRING PRJ
    Public STR_TITLE_PROJECT As String = "Welding Data Management"
    ''' <summary>
    ''' MIG and TIG settings use separate file names, so their settings are stored apart.
    ''' </summary>
    Public STR_SETTING_USER_DATA_MIG_INI As String = "SettingUserDataMigVer2.ini"
    Public STR_SETTING_USER_DATA_TIG_INI As String = "SettingUserDataTigVer2.ini"

    Public STR_VERSION As String = "ver 2.2"
    Public STR_WEB As String = "www.elleza.com"
    Public STR_EMAIL As String = "info@elleza.com"
    Public STR_COPYRIGHT As String = "Copyright (C) 2017 - All Rights Reserved"

    ''' <summary>
    ''' Code lists in fixed order. The currency and weight codes follow the same order as the first
    ''' index of STR_UNIT_CURRENCY and STR_UNIT_WEIGHT below.
    ''' </summary>
    Public STR_TYPE_LANGUAGE() As String = New String() {"EN", "IT", "FR", "ES", "DE", "RU"}
    Public STR_TYPE_CURRENCY() As String = New String() {"EUR", "GBP", "USD", "BRL"}
    Public STR_TYPE_MEASURE() As String = New String() {"MM", "INCH"}
    Public STR_TYPE_WEIGHT() As String = New String() {"kg", "lb"}

    ' FW Machine IDENTIFICATION
    Public FW_ELECTROMIG_230 As String = "S00500"
    ''' <summary>
    ''' Firmware codes are strings of a letter followed by digits. They must stay strings, since
    ''' they cannot be held as numbers.
    ''' </summary>
    Public FW_ELECTROMIG_330 As String = "S00503"
    Public FW_TECHNOMIG_243 As String = "S00507"
    Public FW_TECHNOMIG_240 As String = "S00513"
    Public FW_INVERPULSE_4040 As String = "S00529"
    Public FW_ELECTROMIG_430 As String = "S00532"
    Public FW_INVERPULSE_6030 As String = "S00535"
    Public FW_INVERPULSE_6040 As String = "S00539"

    ''' <summary>
    ''' Pressure units come in two forms, metric bar then psi.
    ''' </summary>
    Public STR_UNIT_PRESSURE() As String = New String() {"bar", "psi"}
    ''' <summary>
    ''' Each unit triple holds three forms: index 0 is the bare unit, index 1 the bracketed form and
    ''' index 2 the per-unit form with a leading slash. For example, STR_UNIT_KWH(2) gives "/kWh".
    ''' </summary>
    Public STR_UNIT_N() As String = New String() {"n", "[n]", "/n"}
    Public STR_UNIT_KWH() As String = New String() {"kWh", "[kWh]", "/kWh"}
    Public STR_UNIT_L() As String = New String() {"l", "[l]", "/l"}
    Public STR_UNIT_H() As String = New String() {"h", "[h]", "/h"}
    Public STR_UNIT_A() As String = New String() {"A", "[A]", "/A"}
    Public STR_UNIT_V() As String = New String() {"V", "[V]", "/V"}
    Public STR_UNIT_MMIN() As String = New String() {"m/min", "[m/min]", "/m/min"}
    Public STR_UNIT_INMIN() As String = New String() {"in/min", "[in/min]", "/in/min"}
    Public STR_UNIT_MIN() As String = New String() {"min", "[min]", "/min"}
    Public STR_UNIT_SEC() As String = New String() {"sec", "[sec]", "/sec"}
    Public STR_UNIT_DIAMETER() As String = New String() {"Ø", "[Ø]", "/Ø"}
    Public STR_UNIT_DM3() As String = New String() {"dm³", "[dm³]", "/dm³"}
    ''' <summary>
    ''' Date and time formats have only indices 0 and 1; there is no slash form, so index 2 would
    ''' throw IndexOutOfRangeException.
    ''' </summary>
    Public STR_UNIT_YYYYMMDD() As String = New String() {"yyyy-mm-dd", "[yyyy-mm-dd]"}
    Public STR_UNIT_HHMMSSF() As String = New String() {"hh:mm:ss.f", "[hh:mm:ss.f]"}
    Public STR_UNIT_HHMMSS() As String = New String() {"hh:mm:ss", "[hh:mm:ss]"}

    ''' <summary>
    ''' Rows follow STR_TYPE_CURRENCY order (EUR, GBP, USD, BRL) and columns follow the three unit
    ''' forms. For example, STR_UNIT_CURRENCY(1, 2) is "/£" and STR_UNIT_CURRENCY(3, 0) is "R$".
    ''' </summary>
    Public STR_UNIT_CURRENCY(,) As String = New String(,) {{"€", "[€]", "/€"}, {"£", "[£]", "/£"}, {"$", "[$]", "/$"}, {"R$", "[R$]", "/R$"}}

    ''' <summary>
    ''' Rows follow STR_TYPE_WEIGHT order, so STR_UNIT_WEIGHT(1, 1) is "[lb]".
    ''' </summary>
    Public STR_UNIT_WEIGHT(,) As String = New String(,) {{"kg", "[kg]", "/kg"}, {"lb", "[lb]", "/lb"}}

    ''' <summary>
    ''' The trailing space lets a caption be appended directly, giving for example "AVG " &amp;
    ''' "Current" = "AVG Current".
    ''' </summary>
    Public STR_AVG As String = "AVG "

    ''' <summary>
    ''' Declared As String but assigned Integers, so they hold the text "1", "2" and "3".
    ''' Comparisons against them are string comparisons.
    ''' </summary>
    Public SerieCurrent As String = 1
    Public SerieVoltage As String = 2
    Public SerieWireSpeed As String = 3
    ''' <summary>
    ''' Follows the file dialog filter format of description, a bar, then pattern, so only .log
    ''' files are listed.
    ''' </summary>
    Public STR_OPEN_TYPE_FILE As String = "Datalog Files|*.log"

    ' STRING LISTA CONSTANT
    Public STR_ALARM() As String = {"ALARM  ", "ALLARME "}
    ''' <summary>
    ''' Caption lists hold English at index 0 and Italian at index 1, so only indices 0 and 1 exist.
    ''' </summary>
    Public STR_BACK() As String = {"Back", "Indietro"}
    Public STR_BREAK_TIME() As String = {"Break Time", "Tempo Pausa"}
    Public STR_BREAK_TIME_PRICE() As String = {"Break Time Cost", "Costo Tempo Pausa"}
    Public STR_CLOSE() As String = {"Close", "Chiudi"}
    Public STR_CONSUMPTION() As String = {"Consumption", "Consumo"}
    Public STR_CURRENCY() As String = {"Currency", "Valuta"}
    Public STR_CHANGE() As String = {"Change", "Cambio"}
    ''' <summary>
    ''' Written with As String() after the name instead of () on the name; the resulting type is the
    ''' same string array.
    ''' </summary>
    Public STR_CONSUMPTION_VALUES As String() = {"Consumption Values", "Dati di Consumo"}
    Public STR_CONFIRMATION() As String = {"Confirmation", "Conferma"}
    Public STR_DATE() As String = {"Date", "Data"}
    Public STR_DATA() As String = {"Data", "Dati"}
    Public STR_END_TIME() As String = {"End Time", "Tempo Fine"}
    Public STR_ENERGY() As String = {"Energy", "Energia"}
    Public STR_ENERGY_PRICE() As String = {"Energy Cost", "Costo Energia"}

    ''' <summary>
    ''' Identical entries in both languages are still needed so that index 1 resolves to a value.
    ''' </summary>
    Public STR_FIRMWARE() As String = {"Firmware", "Firmware"}
    Public STR_FILTERBY() As String = {"Filter by", "Filtra per"}
    Public STR_FILEERROR() As String = {"File Error", "File Errato"}
    Public STR_GRAPHIC() As String = {"Graphic", "Grafico"}
    Public STR_GAS() As String = {"Gas", "Gas"}
    Public STR_GAS_PRICE() As String = {"Gas Cost", "Costo Gas"}
    Public STR_GAS_CHANGE() As String = {"Gas Change", "Cambio Gas"}

    Public STR_INFO() As String = {"Info", "Info"}
    Public STR_ITEM() As String = {"Item", "Item"}
    Public STR_INVALID_FILE() As String = {"Invalid File", "File non valido"}

    Public STR_ERROR() As String = {"Error", "Errore"}

    Public STR_JOB_TIME() As String = {"Job Time", "Tempo Lavoro"}
    Public STR_JOB() As String = {"Job", "Lavoro"}
    Public STR_JOB_PRICE() As String = {"Job Cost", "Costo Lavoro"}
    Public STR_JOB_NOT_SELECTED() As String = {"Job not selected", "Lavoro non selezionato"}
    Public STR_JOBS_MUST_BE_SELECTED() As String = {"Jobs must be selected consecutively", "I lavori devono essere selezionati consecutivamente"}
    ''' <summary>
    ''' The limit 20 is part of the message text in both languages, not taken from any numeric
    ''' field, so changing a limit means editing this text too.
    ''' </summary>
    Public STR_JOBS_MAX_SELECTED() As String = {"20 maximum jobs selected", "Massimo 20 lavori selezionabili"}
    Public STR_SELECTED_JOBS_DATE() As String = {"Select Jobs with the same date", "Selezionare lavori con la stessa data"}

    Public STR_LANGUAGE() As String = {"Language", "Lingua"}

    Public STR_MIG_MANUAL_SETTING() As String = {"Mig Manual Setting", "Impostazioni Mig Manual"}
    Public STR_MACHINE_SETUP() As String = {"Machine Setup", "Setup Macchina"}
    Public STR_MATERIAL() As String = {"Material", "Materiale"}
    Public STR_WELDING_TYPE() As String = {"Ac/Dc", "Ac/Dc"}
    Public STR_WAVEFORM_POLARITY() As String = {"Waveform/Polarity", "Forma d'onda/Polarità"}
    Public STR_WAVEFORM() As String = {"Waveform", "Forma d'onda"}
    Public STR_POLARITY() As String = {"Polarity", "Polarità"}
    Public STR_MODALITY() As String = {"Mode", "Modalità"}
    Public STR_MEASURE() As String = {"Measure", "Misure"}

    Public STR_NJOB() As String = {"n°Job", "n°Job"}
    Public STR_NO() As String = {"No", "No"}

    Public STR_OPEN() As String = {"Open", "Apri"}

    Public STR_PRINT() As String = {"Print", "Stampa"}
    Public STR_PROCESS() As String = {"Process", "Processo"}
    Public STR_PLEASE_SELECT_FILE() As String = {"Please Select a File", "Selezionare il File"}

    Public STR_RESTORES() As String = {"Restore", "Ripristina"}
    Public STR_REPORT() As String = {"Report", "Report"}
    Public STR_RESET() As String = {"Reset", "Reset"}

    Public STR_SAVE() As String = {"Save", "Salva"}
    Public STR_SELECTION() As String = {"", ""}
    Public STR_SELECTION_PREVIEW() As String = {"Selection Preview", "Anteprima Selezione"}
    Public STR_START_TIME() As String = {"Start Time", "Tempo Inizio"}
    Public STR_SUMMARY_DATA() As String = {"Summary Data", "Dati Riassuntivi"}
    Public STR_STEP_X_AXIS() As String = {"Step X axis", "Step asse X"}
    Public STR_STEP_Y_AXIS() As String = {"Step Y axis", "Step asse Y"}
    Public STR_STEP_Y2_AXIS() As String = {"Step Y2 axis", "Step asse Y2"}

    Public STR_SETTING() As String = {"Setting", "Impostazioni"}
    ''' <summary>
    ''' Doubled quotes are VB's escape for a quote, so the message shows PROCESS inside quotation
    ''' marks.
    ''' </summary>
    Public STR_SELECTED_PROCESS_DIFFERENT() As String = {"Jobs selected with different welding ""PROCESS""", "Lavori selezionati con ""PROCESS"" di saldatura differenti"}

    Public STR_TORCH() As String = {"Torch", "Torcia"}


    Public STR_REMOTE() As String = {"Cad", "Cad"}

    Public STR_TOTAL() As String = {"Total", "Totale"}

    Public STR_CURRENT() As String = {"Current", "Corrente"}
    Public STR_VOLTAGE() As String = {"Voltage", "Tensione"}
    Public STR_WIRE_SPEED() As String = {"Wire Speed", "Velocità filo"}
    Public STR_WPS_REPORT() As String = {"WPS Report", "Report WPS"}
    Public STR_WELDING_REPORT() As String = {"Welding Report", "Report di Saldatura"}
    Public STR_WIRE() As String = {"Wire", "Filo"}
    Public STR_WIRE_PRICE() As String = {"Wire Cost", "Costo Filo"}
    Public STR_WORK() As String = {"Work", "Lavoro"}
    Public STR_WIRE_COIL_CHANGE() As String = {"Wire Coil Change", "Cambio Bobina Filo"}

    Public STR_YES() As String = {"Yes", "Si"}

    Public STR_ZOOM() As String = {"Zoom", "Zoom"}

    ''' <summary>
    ''' Alarm texts have five entries, matching the first five codes of STR_TYPE_LANGUAGE (EN, IT,
    ''' FR, ES, DE), so valid indices are 0 to 4.
    ''' </summary>
    Public STR_WELDING_OVERCURRENT() As String = {"WELDING OVERCURRENT", "SOVRACORRENTE IN SALDATURA", "SURCOURANT SOUDAGE", "SOBRECORRIENTE DE SOLDADURA", "UBERSTROM BEIM SCHWEIßEN"}
    Public STR_OUTPUT_SHORT_CIRCUIT() As String = {"OUTPUT SHORT CIRCUIT", "CORTO IN USCITA", "COURT-CIRCUIT EN SORTIE", "CORTO CIRCUITO DE SALIDA", "KURZSCHLUSS AM AUSGANG"}
    Public STR_OFFLINE() As String = {"OFFLINE", "OFFLINE", "NON CONNECTE", "OFFLINE", "OFFLINE"}
    ''' <summary>
    ''' Word order differs per language; in German the suffix comes first, as in "SUR OFFLINE".
    ''' Build these messages by lookup, not by joining a base text with a suffix.
    ''' </summary>
    Public STR_OFFLINE_SUR() As String = {"OFFLINE SUR", "OFFLINE SUR", "NON CONNECTE SUR", "OFFLINE SUR", "SUR OFFLINE"}
    Public STR_OFFLINE_FPT() As String = {"OFFLINE FPT", "OFFLINE FPT", "NON CONNECTE FPT", "OFFLINE FPT", "FPT OFFLINE"}
    Public STR_LINE_ERROR() As String = {"LINE ERROR", "LINE ERROR", "ERREUR", "ERROR LINEA", "LINIE FEHLER"}
    Public STR_LINE_ERROR_SUR() As String = {"LINE ERROR SUR", "LINE ERROR SUR", "ERREUR SUR", "ERROR LINEA SUR", "SUR LINIE FEHLER"}
    Public STR_LINE_ERROR_FPT() As String = {"LINE ERROR FPT", "LINE ERROR FPT", "ERREUR FPT", "ERROR LINEA FPT", "FPT LINIE FEHLER"}
    Public STR_AUXILIARY_VOLTAGE_TFT() As String = {"AUXILIARY VOLTAGE TFT", "TENSIONE AUSILIARIA TFT", "TENSION AUXILIAIRE TFT", "TENSION AUXILIAR TFT", "TFT HILFSSPANNUNG"}
    Public STR_AUXILIARY_VOLTAGE() As String = {"AUXILIARY VOLTAGE", "TENSIONE AUSILIARIA", "TENSION AUXILIAIRE", "TENSION AUXILIAR", "HILFSSPANNUNG"}
    Public STR_AUXILIARY_VOLTAGE_FPT() As String = {"AUXILIARY VOLTAGE FPT", "TENSIONE AUSILIARIA FPT", "TENSION AUXILIAIRE FPT", "TENSION AUXILIAR FPT", "FPT HILFSSPANNUNG"}
    Public STR_AUXILIARY_VOLTAGE_SUR() As String = {"AUXILIARY VOLTAGE SUR", "TENSIONE AUSILIARIA SUR", "TENSION AUXILIAIRE SUR", "TENSION AUXILIAR SUR", "SUR HILFSSPANNUNG"}
    ''' <summary>
    ''' Over/under voltage has a combined message and separate over and under messages, each in five
    ''' languages.
    ''' </summary>
    Public STR_OVER_UNDER_VOLTAGE() As String = {"OVER/UNDER VOLTAGE", "SOTTO/SOVRATENSIONE", "SUR/SOUS-TENSION", "SOBRE/BAJO TENSION", "UBER/UNTER SPANNUNGSSCHUTZ"}
    Public STR_OVERVOLTAGE() As String = {"OVERVOLTAGE", "SOVRATENSIONE", "SURTENSION", "SOBRETENSION", "UBERSPANNUNGSSCHUTZ"}
    Public STR_UNDERVOLTAGE() As String = {"UNDERVOLTAGE", "SOTTOTENSIONE", "SOUSTENSION", "BAJOTENSION", "UNTERSPANNUNGSSCHUTZ"}
    Public STR_THERMAL_PROTECTION() As String = {"THERMAL PROTECTION", "PROTEZIONE TERMICA", "PROTECTION THERMIQUE", "PROTECCION TERMICA", "THERMOSCHUTZ"}
    Public STR_NTC_THERMAL_PROTECTION() As String = {"NTC THERMAL PROTECTION", "PROTEZIONE TERMICA NTC", "PROTECTION THERMIQUE NTC", "PROTECCION TERMICA NTC", "NTCWARMESCHUTZ"}
    Public STR_PRIMARY_THERMAL_PROTECTION() As String = {"PRIMARY THERMAL PROTECTION", "PROTEZIONE TERMICA PRIMARIO", "PROTECTION THERMIQUE PRIMARIE", "PROTECCION TERMICA PRIMARIA", "PRIMARWARMESCHUTZ"}
    Public STR_SECONDARY_THERMAL_PROTECTION() As String = {"SECONDARY THERMAL PROTECTION", "PROTEZIONE TERMICA SECONDARIO", "PROTECTION THERMIQUE SECONDAIRE", "PROTECCION TERMICA SECUNDARIA", "WARMESCHUTZ SEKUNDAR THERMOSCHUTZ"}
    Public STR_NO_WATER() As String = {"NO WATER", "MANCANZA ACQUA", "MANQUA D'EAU", "FALTA AGUA", "WASSERMANGEL"}
    ''' <summary>
    ''' Like the other alarm arrays, this one has five entries in the same language order.
    ''' </summary>
    Public STR_FAILURE_OF_WIREFEEDER() As String = {"FAILURE OF WIREFEEDER", "ANOMALIA TRAINO", "ANOMALIE DU DEVIDOIR", "ANOMALIA ALIMENTADOR DE HILO", "ANOMALIE DES DRAHTVORSCHUB"}
    Public STR_NTC_GENERATOR() As String = {"", "", "", "", ""}
End Module
