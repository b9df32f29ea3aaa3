' Declares public class Form1 with an empty body, importing ConfigurationManager and StrataFrame
' namespaces.
Imports System.Configuration.ConfigurationManager
Imports MicroFour.StrataFrame.DataBase
Imports MicroFour.StrataFrame.Configuration
Imports MicroFour.StrataFrame.Business
Imports MicroFour.StrataFrame.UI.Windows.Forms
Imports MicroFour.StrataFrame.UI

Public Class Form1

End Class
