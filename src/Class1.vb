Option Explicit On
''' <summary>
''' Holds shared constants: language codes, the version, the data delimiter, and the English
''' interface texts.
''' </summary>
Public Class Class1
    'Sprachen
    Public Const t_DEUTSCH = 0
    ''' <summary>
    ''' Without an As clause, each constant takes the type of its literal: Integer for the codes and
    ''' String for the texts.
    ''' </summary>
    Public Const t_ENGLISH = 1

    Public Const t_Version = "0.1.2"

    ''' <summary>
    ''' The same character splits fields in imported data and in stored records, so changing it
    ''' makes existing data unreadable by the splitting code.
    ''' </summary>
    Public Const t_Delimiter = ";" 'Delimiter within import data and within database
    Public Const t_language = 1     'Language used UK --> 1
    Public Const t_LanguageLabel As String = "EN US "

    'Translate German to English
    Public Const t_Abgang = "Dispatch"
    ''' <summary>
    ''' Each identifier keeps its German term while its value holds the English text shown to the
    ''' user.
    ''' </summary>
    Public Const t_Zugang = "Approach"
    Public Const t_Inventur = "Inventory"
    Public Const t_Umlagerung = "Relocation"
    Public Const t_Bestellung = "Order"
    Public Const t_AddonVg = "Invoice#"
    Public Const t_Datei = "File"
    Public Const t_Daten = "Data"

    ''' <summary>
    ''' Prompts and messages shown in dialogs.
    ''' </summary>
    Public Const t_DateipfadArtikeldateifestlegen = "Choose Article Host File:"
    Public Const t_Eingabedateifestlegen = "Choose Path / Name of Input File:"
    Public Const t_DatenformatUnbekannt = "Unknown Data Format!"
    Public Const t_Dateiname_Fehlt = "Can not save data. Missing file name!"
    Public Const t_Datei_nicht_vorhanden = "File does not exist!"

    ''' <summary>
    ''' Menu and command captions.
    ''' </summary>
    Public Const t_XLSDateiladen = "Load XLS CSV File"
    Public Const t_TabelleSeitenansicht = "Table Print Preview"
    Public Const t_TabelleDrucken = "Table Print"
    Public Const t_Artikeltabellefestlegen = "DEFINE ArticleTable"
    Public Const t_Artikeltabelleanzeigen = "SHOW ArticleTable"
    Public Const t_Erfassungsdatenfestlegen = "DEFINE Data Entry File"

    ''' <summary>
    ''' Column headers for entry and article data.
    ''' </summary>
    Public Const t_Datum = "Date"
    Public Const t_Zeit = "Time"
    Public Const t_ArtNr = "Art#"
    Public Const t_ArtText = "Art Text"
    Public Const t_Lagerort = "Location"
    Public Const t_Menge = "Value"
    Public Const t_VG01 = "Addon"
    Public Const t_Bestand = "Asset"
    Public Const t_Buchungsdaten = "Input File"
    Public Const t_Artikeltabelle = "ArticleTable"
    Public Const t_ArtikelTabelleFehlt = "No ArticleTable In System!"
    Public Const t_Aenderungen_neu_starten = "Please restart software after changing values."
    Public Const t_Userwechsel_Verboten = "Change User disabled"
    Public Const t_FreieArtNrerlaubt = "Free Art No allowed"
    Public Const t_ButtonAbgang = "Button Dispatch"
    Public Const t_ButtonZugang = "Button Approach"
    Public Const t_ButtonInventur = "Button Inventory"
    Public Const t_KonfigSpeichern = "Save Configuration"
    Public Const t_ConfigFileExists = "Config file exists! Overwrite?"
    Public Const t_BitteWerteEingeben = "Please Input Data!"
    Public Const t_ArtNichtVorhanden_NeuErfassen = "Item not found! Add Item?"

    ''' <summary>
    ''' Labels for the SQL export settings.
    ''' </summary>
    Public Const t_SQLZieltabelle = "SQL Dest. Table"
    Public Const t_SQLFeldnamen = "SQL Field Names"
    Public Const t_Leer_Wenn_Nicht_Benoetigt = "Leave empty if field not needed in SQL database!"
    Public Const t_ProduktId = "Product ID"
    Public Const t_Automenge = "Automatic Value"

End Class
