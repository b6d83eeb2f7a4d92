''' <summary>
''' Drives several gauge ActiveX controls from six timer handlers. Each handler pushes a counter or
''' the current clock into named indicators, then steps that counter. The counters are form fields
''' that persist between ticks, and each handler reads and writes only its own fields. The value is
''' sent before it is stepped, so the first tick shows the field's starting value.
''' </summary>
Public Class Form1

    ' 這是一個示範如何同時對多個數位顯示器一起做控制的範例.
    Dim _nValue As Integer = -99 ' 採用一個變數控制數字.
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' 一起轉動數字, 包含有負數的範例.
        AxBeauGaugeCtrlTrial1.SetValue("DigitalIndicator1", _nValue)
        AxBeauGaugeCtrlTrial2.SetValue("DigitalIndicator1", _nValue)
        AxBeauGaugeCtrlTrial2.SetValue("DigitalIndicator2", _nValue)
        _nValue = _nValue + 1
        ' The check runs after the increment, so 999 is still displayed. The next tick wraps back
        ' to -99, giving a cycle of 1099 values.
        If _nValue > 999 Then
            _nValue = -99
        End If

    End Sub

    ' 這是一個示範如何同時對多個圖片顯示器一起做控制的範例.
    Dim _nValue2 As Integer = 1
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' 一起轉動圖片. 
        ' 採用 GROUP 的成員設定, 可以設定數值狀態的狀態數目, 狀態0以及狀態1設定背景色與文字色
        ' GROUP屬性可以由資料外編輯器之"組合成員"按鈕產生
        AxBeauGaugeCtrlTrial1.SetValue("ImageStateIndicator1", _nValue2)
        AxBeauGaugeCtrlTrial2.SetValue("StateIndicator1", _nValue2)
        AxBeauGaugeCtrlTrial2.SetValue("StateIndicator2", _nValue2)
        ' Flips between 1 and 0 on every tick, starting at 1, so all three state indicators
        ' alternate together.
        If _nValue2 > 0 Then
            _nValue2 = 0
        Else
            _nValue2 = 1
        End If

    End Sub

    ' 這是一個簡單地示範在同一個 Group 裡的數字顯示器想要控制, 採用第一盞為控制另外兩盞為顯示狀態.
    Dim _nValue3 As Integer = -999
    Dim _nValue4 As Integer = 0
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        ' Example for sub member in same group
        AxBeauGaugeCtrlTrial3.SetValue("DigitalIndicator1", _nValue4) ' 控制者
        AxBeauGaugeCtrlTrial3.SetValue("DigitalIndicator2", _nValue4) ' 自己控制不到
        AxBeauGaugeCtrlTrial3.SetValue("DigitalIndicator3", _nValue4) ' 自己控制不到
        AxBeauGaugeCtrlTrial4.SetValue("DigitalIndicator1", _nValue3) ' 控制不到
        AxBeauGaugeCtrlTrial4.SetValue("DigitalIndicator2", _nValue3) ' 控制者
        AxBeauGaugeCtrlTrial4.SetValue("DigitalIndicator3", _nValue3) ' 自己控制不到
        AxBeauGaugeCtrlTrial12.SetValue("DigitalIndicator1", _nValue4) ' 控制不到
        AxBeauGaugeCtrlTrial11.SetValue("DigitalIndicator1", _nValue3) ' 控制不到

        ' The two counters step independently: -999 up to 9999, and 0 up to 9999. The two groups
        ' therefore never show the same number.
        _nValue3 = _nValue3 + 1
        If _nValue3 > 9999 Then
            _nValue3 = -999
        End If
        _nValue4 = _nValue4 + 1
        If _nValue4 > 9999 Then
            _nValue4 = 0
        End If

    End Sub

    ' 這是一個同時對多個數位顯示器一起做控制, 變換小數點位數的範例.
    Dim _nValue5 As Double = 0.0
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        ' 一起轉動數字, 包含有負數除原位與4的數字顯示器.
        AxBeauGaugeCtrlTrial8.SetValue("DigitalIndicator1", _nValue5)
        AxBeauGaugeCtrlTrial7.SetValue("DigitalIndicator1", _nValue5)
        AxBeauGaugeCtrlTrial6.SetValue("DigitalIndicator1", _nValue5)
        AxBeauGaugeCtrlTrial5.SetValue("DigitalIndicator1", _nValue5)
        ' At 0.1 per tick the reset comes after roughly a million ticks, once the running Double
        ' sum passes 99999.9.
        _nValue5 = _nValue5 + 0.1
        If _nValue5 > 99999.9 Then
            _nValue5 = 0.0
        End If

    End Sub

    ' 這是一個同時對多個數位顯示器一起做控制, 控制正負數號的範例.
    Dim _nValue6 As Double = -9.9
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

        ' 一起轉動數字, 包含有正負數. 
        AxBeauGaugeCtrlTrial10.SetValue("DigitalIndicator1", _nValue6)
        AxBeauGaugeCtrlTrial9.SetValue("DigitalIndicator1", _nValue6)
        ' Starting at -9.9 and stepping 0.1, the value passes 99.0 after about 1090 ticks and then
        ' restarts at -9.9.
        _nValue6 = _nValue6 + 0.1
        If _nValue6 > 99.0 Then
            _nValue6 = -9.9
        End If

    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick

        ' Reads the clock once so all six fields come from the same instant. Separate reads of
        ' DateTime.Now could straddle a second or date boundary.
        Dim dtNow As DateTime = DateTime.Now
        Me.AxBeauGaugeCtrlTrial13.SetDateTime("DateTime1", dtNow.Year, dtNow.Month, dtNow.Day, dtNow.Hour, dtNow.Minute, dtNow.Second)

    End Sub

End Class
