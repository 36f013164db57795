Imports OpenQA.Selenium
Imports OpenQA.Selenium.Firefox
Imports OpenQA.Selenium.Support.UI
Imports System.IO.Compression

Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


End Class
