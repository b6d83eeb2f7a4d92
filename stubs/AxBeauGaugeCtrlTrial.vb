' Stand-in for the outside ActiveX gauge control that Form1 hosts (no COM here, and Mono's AxHost
' cannot create a window). It draws no gauges: each element named in a call is shown as a Label
' child, named after the element, holding that element's newest value.

Namespace AxBGV2ActiveXTrialLib

    Public Class AxBeauGaugeCtrlTrial
        Inherits Control
        Implements ISupportInitialize

        ' The outside control's recorded design state; kept as given, Nothing included.
        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub SetValue(ByVal name As String, ByVal value As Double)
            ShowElement(name, value.ToString())
        End Sub

        Public Sub SetDateTime(ByVal name As String, ByVal year As Integer, ByVal month As Integer, ByVal day As Integer, _
                               ByVal hour As Integer, ByVal minute As Integer, ByVal second As Integer)
            ShowElement(name, New DateTime(year, month, day, hour, minute, second).ToString("yyyy/MM/dd HH:mm:ss"))
        End Sub

        ' Shows the text on the element's Label, made on the first call for that name.
        Private Sub ShowElement(ByVal name As String, ByVal text As String)
            Dim element As Control = Controls(name)
            If element Is Nothing Then
                element = New Label With {.Name = name, .AutoSize = True, .Location = New Point(0, Controls.Count * 20)}
                Controls.Add(element)
            End If
            element.Text = name & ": " & text
        End Sub

    End Class

End Namespace
