' Implements a four-function calculator: digit buttons build the entry shown in Label1, and
' operator buttons fold that entry into a running Total. Digit clicks keep Subtotal equal to the
' displayed number. Each operator click applies the operator saved by the previous click, shows
' the result and reads it back as Total. btnSignFlg links the two handlers, so that the next digit
' after an operator starts a fresh entry.
Option Compare Text
Option Strict On
Option Explicit On

Public Class Form1
    '//////変数宣言/////////
    Dim CommaON As Boolean = False      '//小数点を使用したかを表すフラグ
    Dim Subtotal As Double = 0          '小計
    Dim Total As Double = 0          '//計算結果
    ''' <summary>
    ''' Set by operator clicks so the next digit replaces the display instead of appending to it.
    ''' </summary>
    Dim btnSignFlg As Boolean      '// 符号フラグ
    ''' <summary>
    ''' Operator from the previous click, applied when the next operator arrives.
    ''' </summary>
    Dim OldbtnSign As String       '// 符号

    ''' <summary>
    ''' 数値ボタン処理(0~9,.)
    ''' </summary>
    Private Sub btn0To9_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles btn0.Click, btn8.Click, btn9.Click, btn7.Click, _
        btn6.Click, btn5.Click, btn4.Click, btn3.Click, btn2.Click, _
        btn1.Click, btnComma.Click

        Dim btnNumVal As String = CType(sender, Button).Text

        '// 入力されたボタンが0の場合###################################################
        If (Label1.Text = "0" And btnNumVal = "0" Or CommaON = True And btnNumVal = ".") Then
            Exit Sub
            '//ラベルの内容が0の場合又は符号押下後場合###############################################
        ElseIf (Label1.Text = "0" Or btnSignFlg = True) Then
            Label1.Text = ""
            btnSignFlg = False
        End If

        Label1.Text = Label1.Text + btnNumVal

        '//　入力されたボタンがコンマボタンであるか
        If (Label1.Text = ".") Then
            CommaON = True
            Label1.Text = "0."
        ElseIf (btnNumVal = ".") Then
            CommaON = True
        End If

        '//　小数点かを含めた数値を取得
        Subtotal = Double.Parse(Label1.Text)
    End Sub

    Private Sub btnSign_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
      Handles btnPlus.Click, btnMinus.Click, btnAsterisk.Click, _
      btnSlash.Click, btnPercent.Click, btnC.Click, btnCE.Click, btnEqual.Click
        '/*****************************************************************************************
        '*機能　：計算
        '*****************************************************************************************/
        ''符号の前に計算されていない数値が有る場合符号のみだけが先に押された場合判定
        Dim btnSignVal As String = CType(sender, Button).Text

        ' An operator right after another one keeps Total and only swaps the pending operator,
        ' e.g. 3 + × 4 = gives 12.
        If (Total <> 0 And btnSignFlg = True And btnSignVal <> "C" And btnSignVal <> "CE") Then
            OldbtnSign = btnSignVal
            Exit Sub

        ElseIf ((btnSignVal = "-" Or btnSignVal = "×" Or btnSignVal = "÷") And Total = 0) Then
            If (Total = 0 And Subtotal <> 0) Then
                Total = Subtotal
            End If
            OldbtnSign = btnSignVal
            Subtotal = 0
            CommaON = False
            btnSignFlg = True

        Else
            Select Case btnSignVal
                Case Is = "C"
                    '//「C」押下時
                    ' What follows this Select forgets the held value, the entry and the operator.
                    Label1.Text = "0"
                ' Only the entry is cleared; Total and the pending operator remain, so 8 + 5 CE 3
                ' = gives 11.
                Case Is = "CE"
                    '//「CE」押下時
                    Label1.Text = "0"
                    Subtotal = 0
                    CommaON = False
                    Exit Sub

                ' Works out the entry as a percentage of Total, e.g. Total 200, "+" pending, entry
                ' 10: 200 + 200*10/100 = 220.
                Case Is = "%"
                    '//「%」押下時
                    Select Case OldbtnSign
                        Case Is = "+"
                            Label1.Text = (Total + Total * Subtotal / 100).ToString()

                        Case Is = "-"
                            Label1.Text = (Total - Total * Subtotal / 100).ToString()

                        Case Is = "×"
                            Label1.Text = (Total * Subtotal / 100).ToString()

                        Case Is = "÷"
                            Label1.Text = (Total / Subtotal * 100).ToString()
                    End Select

                Case Is = "+", Is = "-", Is = "×", Is = "÷", Is = "="
                    ' An operator, like =, completes the pending operation.
                    Select Case OldbtnSign
                        Case Is = "+"
                            '//「+」押下時
                            Label1.Text = (Total + Subtotal).ToString()

                        Case Is = "-"
                            '//「-」押下時
                            Label1.Text = (Total - Subtotal).ToString()


                        Case Is = "×"
                            '//「*」押下時
                            Label1.Text = (Total * Subtotal).ToString()

                        Case Is = "÷"
                            '//「/」押下時
                            Label1.Text = (Total / Subtotal).ToString()
                    End Select

            End Select
            ' Reading the display back makes Total match what is shown before the next operator is
            ' recorded.
            Total = Double.Parse(Label1.Text)
            CommaON = False
            Subtotal = 0
            btnSignFlg = True
            OldbtnSign = btnSignVal
        End If
    End Sub

End Class
