''' <summary>
''' The general settings: which sections import and export include (1 on, 0 off) and the names of the
''' files last opened, kept in the general config text file in the program's folder.
''' </summary>
Public Module GeneralSettings

    Public VSETTING_GetImportExportReisen_Checked, VSETTING_GetImportExportManoeverplan_Checked,
        VSETTING_GetImportExportPinnwand_Checked, VSETTING_GetImportExportEinrichtung_Checked,
        VSETTING_GetImportExportStundenplan_Checked, VSETTING_GetImportExportAchteBahn_Checked,
        VSETTING_GetImportExportIdeenpuzzle_Checked As Integer

    Public VTEXT_EinrichtungOeffnen_Datei, VTEXT_StundenplanOeffnen_Datei, VTEXT_AchteBahnOeffnen_Datei As String

    Private ReadOnly Names As String() = {
        NameOf(VSETTING_GetImportExportReisen_Checked), NameOf(VSETTING_GetImportExportManoeverplan_Checked),
        NameOf(VSETTING_GetImportExportPinnwand_Checked), NameOf(VSETTING_GetImportExportEinrichtung_Checked),
        NameOf(VSETTING_GetImportExportStundenplan_Checked), NameOf(VSETTING_GetImportExportAchteBahn_Checked),
        NameOf(VSETTING_GetImportExportIdeenpuzzle_Checked), NameOf(VTEXT_EinrichtungOeffnen_Datei),
        NameOf(VTEXT_StundenplanOeffnen_Datei), NameOf(VTEXT_AchteBahnOeffnen_Datei)}

    Private Const ConfigFile As String = "Einstellungen_Allgemein.txt"

    Sub New()
        ReadValues(ConfigFile, GetType(GeneralSettings), Names)
    End Sub

    Public Sub TEXTFILE_CONFIG_Einstellungen_Allgemein()
        WriteValues(ConfigFile, GetType(GeneralSettings), Names)
    End Sub

End Module
