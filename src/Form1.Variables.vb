Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Visual Basic runs the field initializers in this class after the base Form constructor and
    ''' before this body. These include the three caption tables, the two ovs arrays and the
    ''' Application.ExecutablePath lookup, so they already hold their values when
    ''' InitializeComponent is called. InitializeComponent creates and lays out the designer's
    ''' controls. Any code added to this constructor that touches a control must come after that
    ''' call, or the control field is still Nothing and the access throws a NullReferenceException.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer has added no container components, so it is
        ' checked before Dispose is called on it.
        If disposing AndAlso components IsNot Nothing Then
            ' This runs only when disposing is True, which means Dispose was called from code and
            ' not from the finalizer. On the finalizer path, other managed objects may already
            ' have been finalized, so the container is left alone. Disposing the container also
            ' disposes the components the designer registered in it, so they need no separate
            ' cleanup here.
            components.Dispose()
        End If
        ' Always called, even when disposing is False, so the base form can release its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

#Region "Variables"
    ''' <summary>
    ''' These values are ovs numbers from the label tables, not indices into them. They name the
    ''' eight energy readings: active import T1/T2, active export T1/T2, reactive import T1/T2 and
    ''' reactive export T1/T2. For the three-phase model these are the S (total) readings.
    ''' </summary>
    Dim ovs_def_three() As Integer = {3, 7, 19, 23, 27, 31, 35, 39}
    ''' <summary>
    ''' The same eight energy readings for the single-phase model, in the same order as
    ''' ovs_def_three, so entry i in both arrays is the same quantity. Each three-phase value is the
    ''' single-phase one plus 3, for example 0 + 3 = 3 and 36 + 3 = 39. Keep both arrays the same
    ''' length and order.
    ''' </summary>
    Dim ovs_def_single() As Integer = {0, 4, 16, 20, 24, 28, 32, 36}
    ''' <summary>
    ''' The flag starts False, so a newly created form reports no unsaved changes until code sets
    ''' it. It is an instance field, so each Form1 keeps its own flag, and the flag stays as it is
    ''' until something assigns it again.
    ''' </summary>
    Dim SomethingChanged As Boolean = False 'viene messo a vero se sono stati modificati dei dati e non sono stati salvati 
    ''' <summary>
    ''' Until it is replaced, this holds the full path of the running executable, file name
    ''' included, so it starts out non-empty.
    ''' </summary>
    Dim strDataFileName As String = Application.ExecutablePath  'Nome del file ricordato nella load
    ''' <summary>
    ''' Unlike strDataFileName, which starts out holding the executable's full path, this field
    ''' holds no path until it is assigned. The two fields are set independently, so a non-empty
    ''' file name does not mean a directory has been stored here as well.
    ''' </summary>
    Dim strDataPathName As String = ""  'Percorso letto dal file ricordato in Load
    ''' <summary>
    ''' The field starts at 0 and is a plain integer, so the compiler limits its range to nothing
    ''' beyond Integer. ResItaliano, ResEnglish and ResGerman share one 105-entry layout. Whichever
    ''' table this value ends up selecting, a given caption index such as 18 for ovs(126) gives the
    ''' same caption in that language.
    ''' </summary>
    Dim language As Integer = 0 'lingua utilizzata nel modello corrente
    ''' <summary>
    ''' This is a plain string field that starts out empty. It keeps whatever value was last
    ''' assigned to it, and nothing in this class resets it.
    ''' </summary>
    Dim strData As String = ""  'indica il modello utilizzato per riempire i campi, parametro della funzione chkOvs_CheckState

    ''' <summary>
    ''' Each of the three language tables holds 105 entries in the same order, so one index gives
    ''' the same text in every language. Indices 0 to 17 are menu and field captions, 18 is
    ''' ovs(126), 19 to 85 are three-phase readings, 86 to 100 are single-phase readings, and 101 to
    ''' 104 are interval units. An entry added or removed in one table must be matched at the same
    ''' index in the other two, or every later caption shifts.
    ''' </summary>
    Dim ResItaliano() As Object = {"&Apri", "&Salva", "&Lingua", "&Esci", "Trifase", "Monofase", "Dimensione scheda", "Contatore collegato", "Intervallo registrazione", _
                                  "Formato data", "Separatore decimale", ",(virgola)", ".(punto)", "Data e ora: ", "Aggiornare data e ora", "Selezionare tutto", _
                                  "Deselezionare tutto", "Selezionare le energie", _
                                  "ovs(126) - Numero di serie", _
                                  "ovs(0) - En.Att.Imp. L1 T1", _
                                  "ovs(1) - En.Att.Imp. L2 T1", _
                                  "ovs(2) - En.Att.Imp. L3 T1", _
                                  "ovs(3) - En.Att.Imp. S T1", _
                                  "ovs(4) - En.Att.Imp. L1 T2", _
                                  "ovs(5) - En.Att.Imp. L2 T2", _
                                  "ovs(6) - En.Att.Imp. L3 T2", _
                                  "ovs(7) - En.Att.Imp. S T2", _
                                  "ovs(8) - Potenza Att. L1", _
                                  "ovs(9) - Potenza Att. L2", _
                                  "ovs(10) - Potenza Att. L3", _
                                  "ovs(11) - Potenza Att. S", _
                                  "ovs(16) - En.Att.Esp. L1 T1", _
                                  "ovs(17) - En.Att.Esp. L2 T1", _
                                  "ovs(18) - En.Att.Esp. L3 T1", _
                                  "ovs(19) - En.Att.Esp. S T1", _
                                  "ovs(20) - En.Att.Esp. L1 T2", _
                                  "ovs(21) - En.Att.Esp. L2 T2", _
                                  "ovs(22) - En.Att.Esp. L3 T2", _
                                  "ovs(23) - En.Att.Esp. S T2", _
                                  "ovs(24) - En.Rea.Imp. L1 T1", _
                                  "ovs(25) - En.Rea.Imp. L2 T1", _
                                  "ovs(26) - En.Rea.Imp. L3 T1", _
                                  "ovs(27) - En.Rea.Imp. S T1", _
                                  "ovs(28) - En.Rea.Imp. L1 T2", _
                                  "ovs(29) - En.Rea.Imp. L2 T2", _
                                  "ovs(30) - En.Rea.Imp. L3 T2", _
                                  "ovs(31) - En.Rea.Imp. S T2", _
                                  "ovs(32) - En.Rea.Esp. L1 T1", _
                                  "ovs(33) - En.Rea.Esp. L2 T1", _
                                  "ovs(34) - En.Rea.Esp. L3 T1", _
                                  "ovs(35) - En.Rea.Esp. S T1", _
                                  "ovs(36) - En.Rea.Esp. L1 T2", _
                                  "ovs(37) - En.Rea.Esp. L2 T2", _
                                  "ovs(38) - En.Rea.Esp. L3 T2", _
                                  "ovs(39) - En.Rea.Esp. S T2", _
                                  "ovs(40) - Potenza Rea. L1", _
                                  "ovs(41) - Potenza Rea. L2", _
                                  "ovs(42) - Potenza Rea. L3", _
                                  "ovs(43) - Potenza Rea. S", _
                                  "ovs(44) - Tensione L1", _
                                  "ovs(45) - Tensione L2", _
                                  "ovs(46) - Tensione L3", _
                                  "ovs(47) - Tensione L1-L2", _
                                  "ovs(48) - Tensione L2-L3", _
                                  "ovs(49) - Tensione L3-L1", _
                                  "ovs(50) - Corrente L1", _
                                  "ovs(51) - Corrente L2", _
                                  "ovs(52) - Corrente L3", _
                                  "ovs(53) - Potenza App. L1", _
                                  "ovs(54) - Potenza App. L2", _
                                  "ovs(55) - Potenza App. L3", _
                                  "ovs(56) - Potenza App. S", _
                                  "ovs(57) - Cosf L1", _
                                  "ovs(58) - Cosf L2", _
                                  "ovs(59) - Cosf L3", _
                                  "ovs(60) - Cosf S", _
                                  "ovs(61) - Frequenza", _
                                  "ovs(64) - Tipo di strumento", _
                                  "ovs(65) - Sotto/Sovratensione", _
                                  "ovs(66) - Errore di fase", _
                                  "ovs(67) - Range overflow", _
                                  "ovs(68) - Info fase 1", _
                                  "ovs(69) - Info fase 2", _
                                  "ovs(70) - Info fase 3", _
                                  "ovs(90) - Allarme generico", _
                                  "ovs(92) - Tariffa in uso", _
                                  "ovs(0) - Energia Attiva Importata T1", _
                                  "ovs(4) - Energia Attiva Importata T2", _
                                  "ovs(8) - Potenza Attiva", _
                                  "ovs(16) - Energia Attiva Esportata T1", _
                                  "ovs(20) - Energia Attiva Esportata T2", _
                                  "ovs(24) - Energia Reattiva Importata T1", _
                                  "ovs(28) - Energia Reattiva Importata T2", _
                                  "ovs(32) - Energia Reattiva Esportata T1", _
                                  "ovs(36) - Energia Reattiva Esportata T2", _
                                  "ovs(40) - Potenza Reattiva", _
                                  "ovs(44) - Tensione", _
                                  "ovs(50) - Corrente", _
                                  "ovs(53) - Potenza Apparente", _
                                  "ovs(57) - Cosf", _
                                  "ovs(68) - Info fase", _
                                  "Sec.", "Min.", "Ora", "Ore"}

    ''' <summary>
    ''' Same 105-entry layout as the Italian table. The English texts are shorter, but the positions
    ''' must stay identical.
    ''' </summary>
    Dim ResEnglish() = New Object() {"&Open", "&Save", "&Language", "&Exit", "3 - phase", "1 - phase", "SD card dimension", "Connected Meter", "Recording rate", _
                                  "Date format", "Decimal separator", ", (comma)", ". (dot)", "Date and time: ", "Update date/time", "Select all", "Deselect all", "Select Energies", _
                                  "ovs(126) - Serial Number", _
                                  "ovs(0) - Imp.Act.En.L1 T1", _
                                  "ovs(1) - Imp.Act.En.L2 T1", _
                                  "ovs(2) - Imp.Act.En.L3 T1", _
                                  "ovs(3) - Imp.Act.En.S T1", _
                                  "ovs(4) - Imp.Act.En.L1 T2", _
                                  "ovs(5) - Imp.Act.En.L2 T2", _
                                  "ovs(6) - Imp.Act.En.L3 T2", _
                                  "ovs(7) - Imp.Act.En.S T2", _
                                  "ovs(8) - Act.Pw L1", _
                                  "ovs(9) - Act.Pw L2", _
                                  "ovs(10) - Act.Pw L3", _
                                  "ovs(11) - Act.Pw S", _
                                  "ovs(16) - Exp.Act.En.L1 T1", _
                                  "ovs(17) - Exp.Act.En.L2 T1", _
                                  "ovs(18) - Exp.Act.En.L3 T1", _
                                  "ovs(19) - Exp.Act.En. S T1", _
                                  "ovs(20) - Exp.Act.En.L1 T2", _
                                  "ovs(21) - Exp.Act.En.L2 T2", _
                                  "ovs(22) - Exp.Act.En.L3 T2", _
                                  "ovs(23) - Exp.Act.En. S T2", _
                                  "ovs(24) - Imp.React.En.L1 T1", _
                                  "ovs(25) - Imp.React.En.L2 T1", _
                                  "ovs(26) - Imp.React.En.L3 T1", _
                                  "ovs(27) - Imp.React.En. S T1", _
                                  "ovs(28) - Imp.React.En.L1 T2", _
                                  "ovs(29) - Imp.React.En.L2 T2", _
                                  "ovs(30) - Imp.React.En.L3 T2", _
                                  "ovs(31) - Imp.React.En. S T2", _
                                  "ovs(32) - Exp.React.En.L1 T1", _
                                  "ovs(33) - Exp.React.En.L2 T1", _
                                  "ovs(34) - Exp.React.En.L3 T1", _
                                  "ovs(35) - Exp.React.En. S T1", _
                                  "ovs(36) - Exp.React.En.L1 T2", _
                                  "ovs(37) - Exp.React.En.L2 T2", _
                                  "ovs(38) - Exp.React.En.L3 T2", _
                                  "ovs(39) - Exp.React.En. S T2", _
                                  "ovs(40) - React.Pw L1", _
                                  "ovs(41) - React.Pw L2", _
                                  "ovs(42) - React.Pw L3", _
                                  "ovs(43) - React.Pw S", _
                                  "ovs(44) - Voltage L1", _
                                  "ovs(45) - Voltage L2", _
                                  "ovs(46) - Voltage L3", _
                                  "ovs(47) - Voltage L1-L2", _
                                  "ovs(48) - Voltage L2-L3", _
                                  "ovs(49) - Voltage L3-L1", _
                                  "ovs(50) - Current L1", _
                                  "ovs(51) - Current L2", _
                                  "ovs(52) - Current L3", _
                                  "ovs(53) - Apparent Power L1", _
                                  "ovs(54) - Apparent Power L2", _
                                  "ovs(55) - Apparent Power L3", _
                                  "ovs(56) - Apparent Power S", _
                                  "ovs(57) - Power factor L1", _
                                  "ovs(58) - Power factor L2", _
                                  "ovs(59) - Power factor L3", _
                                  "ovs(60) - Power factor S", _
                                  "ovs(61) - Netfrequency", _
                                  "ovs(64) - Device Type", _
                                  "ovs(65) - Over/Under Voltage", _
                                  "ovs(66) - Phase error", _
                                  "ovs(67) - Range overflow", _
                                  "ovs(68) - Info phase 1", _
                                  "ovs(69) - Info phase 2", _
                                  "ovs(70) - Info phase 3", _
                                  "ovs(90) - Warning bit", _
                                  "ovs(92) - Operating tariff", _
                                  "ovs(0) - Imported Active Energy T1", _
                                  "ovs(4) - Imported Active Energy T2", _
                                  "ovs(8) - Active Power", _
                                  "ovs(16) - Exported Active Energy T1", _
                                  "ovs(20) - Exported Active Energy T2", _
                                  "ovs(24) - Imported Reactive Energy T1", _
                                  "ovs(28) - Imported Reactive Energy T2", _
                                  "ovs(32) - Exported Reactive Energy T1", _
                                  "ovs(36) - Exported Reactive Energy T2", _
                                  "ovs(40) - Reactive Power", _
                                  "ovs(44) - Voltage", _
                                  "ovs(50) - Current", _
                                  "ovs(53) - Apparent Power", _
                                  "ovs(57) - Power factor", _
                                  "ovs(68) - Info phase", _
                                  "Sec.", "Min.", "Hour", "Hours"}

    ''' <summary>
    ''' Same 105-entry layout as the Italian table. "Std." is repeated for both hour and hours on
    ''' purpose, so the table keeps its 105 entries.
    ''' </summary>
    Dim ResGerman() = New Object() {"&Öffnen", "&Speichern", "&Sprache", "&Beenden", "3 - phasiger", "1 - phasiger", "SD-Karte Dimension", "Zähler angeschlossen", "Aufnahmerate", _
                                 "Datumsformat", "Dezimaltrennzeichen", ", (Komma)", ". (Punkt)", "Datum und Uhrzeit: ", "Update Datum / Uhrzeit", "Anzeige aller", "Auswahl aufheben", "Wählen Energien", _
                                  "ovs(126) - Produkt Kennzeichen", _
                                  "ovs(0) - Wirk-En-Imp L1 T1", _
                                  "ovs(1) - Wirk-En-Imp L2 T1", _
                                  "ovs(2) - Wirk-En-Imp L3 T1", _
                                  "ovs(3) - Wirk-En-Imp S T1", _
                                  "ovs(4) - Wirk-En-Imp L1 T2", _
                                  "ovs(5) - Wirk-En-Imp L2 T2", _
                                  "ovs(6) - Wirk-En-Imp L3 T2", _
                                  "ovs(7) - Wirk-En-Imp S T2", _
                                  "ovs(8) - Wirkleistung L1", _
                                  "ovs(9) - Wirkleistung L2", _
                                  "ovs(10) - Wirkleistung L3", _
                                  "ovs(11) - Wirkleistung S", _
                                  "ovs(16) - Wirk-En-Exp L1 T1", _
                                  "ovs(17) - Wirk-En-Exp L2 T1", _
                                  "ovs(18) - Wirk-En-Exp L3 T1", _
                                  "ovs(19) - Wirk-En-Exp S T1", _
                                  "ovs(20) - Wirk-En-Exp L1 T2", _
                                  "ovs(21) - Wirk-En-Exp L2 T2", _
                                  "ovs(22) - Wirk-En-Exp L3 T2", _
                                  "ovs(23) - Wirk-En-Exp S T2", _
                                  "ovs(24) - Blind-En-Imp L1 T1", _
                                  "ovs(25) - Blind-En-Imp L2 T1", _
                                  "ovs(26) - Blind-En-Imp L3 T1", _
                                  "ovs(27) - Blind-En-Imp S T1", _
                                  "ovs(28) - Blind-En-Imp L1 T2", _
                                  "ovs(29) - Blind-En-Imp L2 T2", _
                                  "ovs(30) - Blind-En-Imp L3 T2", _
                                  "ovs(31) - Blind-En-Imp  S T2", _
                                  "ovs(32) - Blind-En-Exp L1 T1", _
                                  "ovs(33) - Blind-En-Exp L2 T1", _
                                  "ovs(34) - Blind-En-Exp L3 T1", _
                                  "ovs(35) - Blind-En-Exp S T1", _
                                  "ovs(36) - Blind-En-Exp L1 T2", _
                                  "ovs(37) - Blind-En-Exp L2 T2", _
                                  "ovs(38) - Blind-En-Exp L3 T2", _
                                  "ovs(39) - Blind-En-Exp S T2", _
                                  "ovs(40) - Blindleistung L1", _
                                  "ovs(41) - Blindleistung L2", _
                                  "ovs(42) - Blindleistung L3", _
                                  "ovs(43) - Blindleistung S", _
                                  "ovs(44) - Spannung L1", _
                                  "ovs(45) - Spannung L2", _
                                  "ovs(46) - Spannung L3", _
                                  "ovs(47) - Spannung L1-L2", _
                                  "ovs(48) - Spannung L2-L3", _
                                  "ovs(49) - Spannung L3-L1", _
                                  "ovs(50) - Strom L1", _
                                  "ovs(51) - Strom L2", _
                                  "ovs(52) - Strom L3", _
                                  "ovs(53) - Scheinleistung L1", _
                                  "ovs(54) - Scheinleistung L2", _
                                  "ovs(55) - Scheinleistung L3", _
                                  "ovs(56) - Scheinleistung S", _
                                  "ovs(57) - Leistungsfaktor L1", _
                                  "ovs(58) - Leistungsfaktor L2", _
                                  "ovs(59) - Leistungsfaktor L3", _
                                  "ovs(60) - Leistungsfaktor S", _
                                  "ovs(61) - Frequenz", _
                                  "ovs(64) - Gerätetyp", _
                                  "ovs(65) - Unter / Überspannungsgrenzen", _
                                  "ovs(66) - Fehlerhafte Verbindung", _
                                  "ovs(67) - Bereichsüberschreitung", _
                                  "ovs(68) - Info Phase 1", _
                                  "ovs(69) - Info Phase 2", _
                                  "ovs(70) - Info Phase 3", _
                                  "ovs(90) - Allgemeine Alarmanzeige", _
                                  "ovs(92) - Laufender Tarif", _
                                  "ovs(0) - Wirk-Energie Import T1", _
                                  "ovs(4) - Wirk-Energie Import T2", _
                                  "ovs(8) - Wirkleistung", _
                                  "ovs(16) - Wirk-Energie Export T1", _
                                  "ovs(20) - Wirk-Energie Export T2", _
                                  "ovs(24) - Blind-Energie Import T1", _
                                  "ovs(28) - Blind-Energie Import T2", _
                                  "ovs(32) - Blind-Energie Export T1", _
                                  "ovs(36) - Blind-Energie Export T2", _
                                  "ovs(40) - Blindleistung", _
                                  "ovs(44) - Spannung", _
                                  "ovs(50) - Strom", _
                                  "ovs(53) - Scheinleistung", _
                                  "ovs(57) - Leistungsfaktor", _
                                  "ovs(68) - Info Phase", _
                                  "Sek.", "Min.", "Std.", "Std."}


#End Region

End Class
