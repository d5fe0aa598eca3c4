Partial Class panelSparteHaftpflicht

    ' Steuerelemente, die der Designer erzeugt, aber kein Teil deklariert
    Private components As System.ComponentModel.IContainer

    ' Wagnisse Büro (wie in clsGewerbeBHV)
    Private Const HAFT_BÜRO As String = "104600"
    Private Const HAFT_BÜRO_2 As String = "104602"
    Private m_bKfzMoeglich As Boolean
    Private bVSUAnzvisible As Boolean
    Private bVSUUmsatzvisible As Boolean
End Class
