''' <summary>
''' One setup or calibration record of the application configuration file.
''' </summary>
Public Structure sConfigRecord
    Public Enum ObjectStyleValues
        NumericPot = 3
        NumericLog = 4
    End Enum
    Public ConfigIndex As Integer
    Public Parameter As Integer
    Public LabelName As String
    Public ObjectStyle As Integer
    Public DataType As String
    Public MinLimit As Single
    Public MaxLimit As Single
    Public MaxLengthText As Integer
    Public ListItems() As String
    Public ObjectCtrl As Control
    Public LabelCtrl As Label
End Structure

''' <summary>
''' A Version or Note line of the configuration file.
''' </summary>
Public Structure sConfigText
    Public Name As String
    Public Text As String
End Structure

''' <summary>
''' A monitor record: the parameter whose value is shown beside its name.
''' </summary>
Public Structure sConfigMonitors
    Public ConfigIndex As Integer
    Public Parameter As Integer
    Public LabelName As String
    Public LabelNameCtrl As Label
    Public LabelCtrl As Label
End Structure

''' <summary>
''' A button record: the data sent with the Config command when the button is clicked.
''' </summary>
Public Structure sConfigButtons
    Public ConfigIndex As Integer
    Public ButtonName As String
    Public Data As String
    Public ButtonCtrl As Button
End Structure
