''' <summary>
''' Checks which frames of the main form appear as the user picks choices: at start only the
''' introduction and the device type are shown, and each choice reveals the next frame. The test
''' walks through a vessel, an overheatable device and a pipe on one form, so later steps depend on
''' the radio buttons already checked.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub Start_shows_the_introduction_and_each_device_type_its_inputs()
        Dim f = ShowMainForm()
        Dim intro = f.Controls("Beschreibung")
        Assert.True(intro.Visible)
        Assert.StartsWith("Mit diesem Programm können Sie die Kategorien von Druckgeräten bestimmen", intro.Text)
        Assert.True(f.Frame_Druckgeräteart.Visible)
        ' Everything after the device type, the Los button included, stays hidden until it is
        ' needed.
        For Each hidden As Control In {f.Frame_Aggregatzustand, f.Frame_Fluidgruppe_DGRL, f.Frame_Fluidgruppe_BetrSichV, f.Frame_Rohrleitung, f.Frame_Betriebsdaten, f.Los}
            Assert.False(hidden.Visible, hidden.Name)
        Next

        f.Druckbehälter.Checked = True
        Assert.False(intro.Visible)
        Assert.True(f.Frame_Aggregatzustand.Visible)
        Assert.False(f.Frame_Fluidgruppe_DGRL.Visible)
        Assert.False(f.Los.Visible)
        f.gas.Checked = True
        For Each shown As Control In {f.Frame_Fluidgruppe_DGRL, f.Frame_Fluidgruppe_BetrSichV, f.Frame_Betriebsdaten, f.Los}
            Assert.True(shown.Visible, shown.Name)
        Next
        Assert.Equal("Volumen", f.Label_V_DN.Text)

        ' This device type skips the state and fluid group frames and goes straight to the
        ' operating data.
        f.überhitzungsgefährdet.Checked = True
        Assert.True(f.Frame_Betriebsdaten.Visible)
        Assert.True(f.Los.Visible)
        Assert.False(f.Frame_Aggregatzustand.Visible)
        Assert.False(f.Frame_Fluidgruppe_DGRL.Visible)

        f.Rohrleitung.Checked = True
        Assert.True(f.Frame_Aggregatzustand.Visible)
        Assert.False(f.Frame_Rohrleitung.Visible)
        ' For pipes, the BetrSichV fluid group stays hidden and the size label asks for DN instead
        ' of a volume.
        f.gas.Checked = True
        Assert.True(f.Frame_Fluidgruppe_DGRL.Visible)
        Assert.False(f.Frame_Fluidgruppe_BetrSichV.Visible)
        Assert.Equal("Nenndurchmesser DN", f.Label_V_DN.Text)
        Assert.All({f.Rohrfluid1, f.RohrFluid2, f.Rohrfluid3, f.Rohrfluid4}, Sub(r) Assert.True(r.Visible))
        Assert.Equal("akut toxisch H300, H310, H330 Kat. 1", f.Label_Rohrfluid3.Text)
        ' Switching to liquid hides the fourth class and gives the third a different meaning.
        f.flüssig.Checked = True
        Assert.All({f.Rohrfluid1, f.RohrFluid2, f.Rohrfluid3}, Sub(r) Assert.True(r.Visible))
        Assert.False(f.Rohrfluid4.Visible)
        Assert.Equal("keine der oben aufgeführten Eigenschaften", f.Label_Rohrfluid3.Text)
    End Sub

End Class
