Imports FZ_CustomControl

''' <summary>
''' 037 MeasureImageSwitch: the unit whose image is measured again.
''' </summary>
Public Class MeasureImageSwitchUITests

    <Fact>
    Public Sub TargetUnitIsKeptOnOkAndDroppedOnCancel()
        For Each button As String In {"btnCancel", "btnOK"}
            ' Scene: camera image 0, a filter 1 and the switch as unit 2, which may pick only
            ' units before it.
            Dim unit As Integer = NewUnit("FilterEven")
            FZ_PanDAForm.FZ_PanDAForm.InsertUnit(2, "MeasureImageSwitch")
            SetN(2, "unitNo", -1)
            Dim f As MeasureImageSwitch_UI.NormalForm = Open(2, Function() New MeasureImageSwitch_UI.NormalForm())
            Dim target As UnitComboBox = Find(Of UnitComboBox)(f, "unitcmbTarget")
            Assert.Equal(2, target.MaxUnitNo)
            target.ItemNo = unit
            Finish(f, button)
            Assert.Equal(If(button = "btnOK", CDbl(unit), -1.0), GetN(2, "unitNo"))
        Next
    End Sub

End Class
