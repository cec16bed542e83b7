''' <summary>
''' Window positions: a screen of the program opens where it was closed (CFormPos.Save on close,
''' CFormPosEx.Move in Load).
''' </summary>
Public Class FormPositionTests
    Inherits ProgramTest

    <Fact>
    Public Sub AMovedScreenReopensWhereItWasClosed()
        Dim r As New Rectangle(100 + Now.Second, 77, 410, 300)     ' not where an earlier run left it
        Using f As New RALBETO.frmWebDataDel With {.SetWebKbn = 9}
            f.Show()
            TestEnv.Pump()
            f.Bounds = r
            TestEnv.Pump()
            f.Close()
        End Using
        Using f As New RALBETO.frmWebDataDel With {.SetWebKbn = 9}
            f.Show()
            TestEnv.Pump()
            Assert.Equal(r, f.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub TooSmallSizeIsWidenedAndUnknownFormIsLeftAlone()
        Using f As New Form
            f.Name = "frmPosSmall"
            f.StartPosition = FormStartPosition.Manual
            f.Bounds = New Rectangle(10, 20, 150, 80)
            Call (New RALBETO.CFormPos).Save(f)
        End Using
        Using f As New Form
            f.Name = "frmPosSmall"
            Assert.True((New RALBETO.CFormPosEx).Move(f))
            Assert.Equal(New Size(200, 100), f.Size)
        End Using
        Using f As New Form
            f.Name = "frmPosNeverSaved"
            Assert.False((New RALBETO.CFormPosEx).Move(f))
        End Using
    End Sub
End Class
