''' <summary>
''' Window positions: CFormPos.Save stores them, CFormPosEx.Move (what the forms call) restores them.
''' </summary>
Public Class FormPositionTests

    <Fact>
    Public Sub SavedPositionIsRestored()
        Using f As New Form
            f.Name = "frmPosTest"
            f.StartPosition = FormStartPosition.Manual
            f.Bounds = New Rectangle(123, 77, 410, 300)
            Call (New RALBETO.CFormPos).Save(f)
        End Using
        Using f As New Form
            f.Name = "frmPosTest"
            Assert.True((New RALBETO.CFormPosEx).Move(f))
            Assert.Equal(New Rectangle(123, 77, 410, 300), f.Bounds)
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
