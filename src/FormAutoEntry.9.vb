Imports OpenQA.Selenium
Imports OpenQA.Selenium.PhantomJS
Imports OpenQA.Selenium.Support.UI
Imports OpenQA.Selenium.Chrome

Imports System.IO.Compression


Partial Public Class FormAutoEntry
    Inherits System.Windows.Forms.Form

End Class
