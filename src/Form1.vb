' Converts between Japanese era years and Western years using a table read when the form loads,
' and shows how many years ago the result was. Load fills dbRecord from nenpyo.data. Pressing
' Enter in either input box runs wsConvert (era to Western) or swConvert (Western to era). Both
' scan that shared array and write to their own output boxes. Years past the table's end are
' computed instead of looked up.
Option Explicit On 

Public Class Form1

    Public Structure db_Record
        Public dbSeireki As Integer
        Public dbGengo As String
        Public dbNen As Integer
        Public dbGengo2 As String
    End Structure
    ''' <summary>
    ''' The loader never fills index 0 and stores records from 1 onward, so the file can hold at
    ''' most 603 records before an index error.
    ''' </summary>
    Dim dbRecord(603) As db_Record

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '         InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call clear()
        Dim i As Integer

        ' Each record is four fields read in the structure's order: Western year, era, era year,
        ' then a second era name.
        FileOpen(1, "nenpyo.data", OpenMode.Input)
        i = 0
        While Not EOF(1)
            i = i + 1
            Input(1, dbRecord(i).dbSeireki)
            Input(1, dbRecord(i).dbGengo)
            Input(1, dbRecord(i).dbNen)
            Input(1, dbRecord(i).dbGengo2)
        End While
        FileClose(1)
    End Sub

    Private Sub warekiTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles warekiTextBox.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Val reads leading digits, so "20年" counts as 20. When neither test holds, Enter is
            ' left unhandled.
            If warekiTextBox.Text = "元" Or Val(warekiTextBox.Text) > 0 Then
                Call wsConvert()
                e.Handled = True    'Enter無効
            End If
        End If
    End Sub

    Function wsConvert()
        Dim wareki As Integer
        Dim i As Integer
        Dim nengo As String
        Dim flag As Boolean = False
        Dim nowTime As Integer

        ' Takes the first four characters of today's date string, which assumes a date format that
        ' starts with the four-digit year.
        nowTime = Mid(DateAndTime.Today, 1, 4)
        nengo = gengoComboBox.Text
        If warekiTextBox.Text = "元" Then
            wareki = 1
        Else
            wareki = Val(warekiTextBox.Text) '年号アラビア数字について
            If wareki = 0 Then
                wsTextBox.Text = ""
                wsNenMae.Text = ""
                MsgBox("入力値が正しくありません。")
                Exit Function
            End If
        End If

        For i = 1 To 603
            If dbRecord(i).dbGengo = nengo Then
                flag = True
                ' A first year has no row under its own era name. Its Western year is read from
                ' the row just before that era's year-2 row.
                If wareki = 1 And dbRecord(i).dbNen = 2 Then
                    wsTextBox.Text = dbRecord(i - 1).dbSeireki
                    wsNenMae.Text = nowTime - Int(wsTextBox.Text)
                    Exit Function
                ElseIf dbRecord(i).dbNen = wareki Then
                    wsTextBox.Text = dbRecord(i).dbSeireki
                    wsNenMae.Text = nowTime - Int(wsTextBox.Text)
                    Exit Function
                End If
            End If
        Next i

        ' Heisei years missing from the table, up to its last year 31, are computed, e.g. 平成20
        ' gives 2008. Str adds a leading space.
        If nengo = "平成" And wareki <= 31 Then
            wsTextBox.Text = Str(wareki + 1988)
            wsNenMae.Text = nowTime - Int(wsTextBox.Text)
        ElseIf flag Then
            wsTextBox.Text = ""
            wsNenMae.Text = ""
            MsgBox("その元号では" & wareki & "年はありません。")
        End If
    End Function

    ''' <summary>
    ''' Resets the inputs and both result boxes, but the years-ago boxes keep their values.
    ''' </summary>
    Function clear()
        warekiTextBox.Text = ""
        seirekiTextBox.Text = ""
        wsTextBox.Text = ""
        swTextBox.Text = ""
    End Function

    Private Sub seirekiTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles seirekiTextBox.KeyPress
        If e.KeyChar = ControlChars.Cr And Val(seirekiTextBox.Text) > 0 Then
            Call swConvert()
            e.Handled = True
        End If
    End Sub

    Function swConvert()
        Dim i As Integer
        Dim wareki As Integer
        Dim seireki As Integer
        Dim nengo As String
        Dim nowTime As Integer

        nowTime = Mid(DateAndTime.Today, 1, 4)
        seireki = Val(seirekiTextBox.Text) '年号アラビア数字について

        If seireki < 1394 Then
            MsgBox("対応範囲は1394年以降です。")
            Exit Function
        Else
            ' Years after the table's last year, 1996, bypass it: 2010 gives 平成22, 2019 gives
            ' 平成31年(令和元年) and 2020 gives 令和2.
            If seireki > 1996 Then
                wareki = seireki - 1988
                swTextBox.Text = "平成" & wareki & "年"
                If seireki = 2019 Then swTextBox.Text = "平成31年(令和元年)"
                If seireki > 2019 Then swTextBox.Text = "令和" & (seireki - 2018) & "年"
                swNenMae.Text = nowTime - seireki
                Exit Function
            End If
        End If

        ' The first record for the year wins. A non-empty second era name marks the year that era
        ' began and is appended as its 元年. If no record matches, the previous output stays.
        For i = 1 To 603
            If dbRecord(i).dbSeireki = seireki Then
                nengo = dbRecord(i).dbGengo & dbRecord(i).dbNen & "年"
                If dbRecord(i).dbGengo2 <> "" Then
                    nengo = nengo & "(" & dbRecord(i).dbGengo2 & "元年)"
                End If
                swTextBox.Text = nengo
                swNenMae.Text = nowTime - seireki
                Exit For
            End If
        Next i

    End Function

    Private Sub noteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles noteButton.Click
        ' readme.txt is resolved against the current working directory.
        Shell("notepad.exe readme.txt", AppWinStyle.NormalFocus)
    End Sub

End Class
