Imports MivolixFpMateConfig.CodepageConversion.Codepage437
Imports System.Threading
Imports System.Xml.XPath
Imports MivolixFpMateConfig.IniFiles
Imports MivolixFpMateConfig.FPMateVariables
Imports MivolixFpMateConfig.FPMateVariables.FPMateParams
Imports MivolixFpMateConfig.CommonFunctions

Partial Public Class Form0_Main
    Inherits System.Windows.Forms.Form

End Class
