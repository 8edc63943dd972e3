' Declares an enum and a structure of string fields, then runs FrmH1266MT_変更 as the main form.
Imports System.Windows.Forms

''' <summary>
''' Values run from 2 to 5, so 0 and 1 have no name.
''' </summary>
Public Enum Index
    SDate = 2
    Tanto = 3
    Tenpo = 4
    Sift = 5
End Enum

Public Structure XmlData
    Dim Xml名称 As String
    Dim Xmlタイトル As String
    Dim Xml種別 As String
    Dim Xmlヘダー As String
    Dim Xml出勤日 As String
    Dim Xml担当者 As String
    Dim Xml店舗 As String
    Dim Xmlシフト As String
    Dim Xml帳票ヘッダーA As String
    Dim Xmlプリンター As String
End Structure

Module Program
    Sub Main()
        ' Application.Run returns only once this form closes, which ends the program.
        Application.Run(New FrmH1266MT_変更())
    End Sub
End Module
