''' <summary>
''' Das gemeinsame Funktionsmodul der früheren Ausgabe (esCommon8IK.mdlCommonFunction), auf das
''' panelVersicherungsumfangBetrieb beim Speichern und Laden noch verweist. Seine Funktionen sind
''' heute die des eigenen mdlCommonFunction: dieses Modul reicht an sie weiter (ExportValue an das
''' zur Feldart passende).
''' </summary>
Namespace Global.esCommon8IK

    Public Module mdlCommonFunction

        Public Function ExportValue(ByVal sXMLFeld As String, ByVal o As Object) As String
            Return Tarifrechner.mdlCommonFunction.ExportValue(sXMLFeld, o)
        End Function

        Public Function GetNodeText(ByRef oXMLDoc As Xml.XmlDocument, ByVal sNode As String) As String
            Return Tarifrechner.mdlCommonFunction.GetNodeText(oXMLDoc, sNode)
        End Function

        Public Function GetXMLValue(ByVal sText As String) As String
            Return Tarifrechner.mdlCommonFunction.GetXMLValue(sText)
        End Function

        Public Function GetXMLValueCombo(ByVal sText As String) As String
            Return Tarifrechner.mdlCommonFunction.GetXMLValueCombo(sText)
        End Function

        Public Function GetXMLOptionValue(ByVal sText As String) As Short
            Return Tarifrechner.mdlCommonFunction.GetXMLOptionValue(sText)
        End Function

        Public Function GetXMLBooleanValue(ByVal sText As String) As Boolean
            Return Tarifrechner.mdlCommonFunction.GetXMLBooleanValue(sText)
        End Function

    End Module

End Namespace
