''' <summary>
''' Reaches the calibration window through the parameters form and its password, then checks how the
''' correction tables are read from the probe, written back, refused and saved to a file.
''' OpenCalibration and CloseCalibration bracket each test, and CloseCalibration always runs in a
''' Finally block. What reaches the probe is read back through ProbeRegister.
''' </summary>
Public Class CalibrationTests

    ''' <summary>
    ''' Opens the calibration window through the password, for a probe with a measuring sensor.
    ''' </summary>
    Private Sub OpenCalibration()
        ParametersTests.OpenParameters(123, 1)
        Run(Sub()
                ClickOn(Forms.frmPARAMETERS, "btnADVANCED")
                Forms.frmPASSWORD.txtPASSWORD.Text = "HS3cal"
                ClickOn(Forms.frmPASSWORD, "btnOK")
            End Sub)
    End Sub

    Private Sub CloseCalibration()
        Run(Sub()
                ClickOn(Forms.frmCALIBRATION, "btnCLOSE")
                ClickOn(Forms.frmPARAMETERS, "btnBACK")
            End Sub)
    End Sub

    <Fact>
    Public Sub ReadsTheTablesAndAppliesThemAtANewNodeAddress()
        OpenCalibration()
        Try
            Assert.Equal("10", [Get](Function() Forms.frmCALIBRATION.txtREFRH1.Text))
            Assert.Equal("-20", [Get](Function() Forms.frmCALIBRATION.txtREFTEMP1.Text))
            Assert.Equal("60.1", [Get](Function() Forms.frmCALIBRATION.txtCORRTEMP5.Text))
            Run(Sub()
                    Forms.frmCALIBRATION.txtCORRH1.Text = "10.5"
                    Forms.frmCALIBRATION.txtREFTEMP1.Text = "-25.5"
                    ' As txtNODE's validation marks an accepted new address.
                    Forms.frmCALIBRATION.txtNODE.Text = "5"
                    Forms.frmCALIBRATION.txtNODE.ForeColor = Color.DarkOrange
                    ClickOn(Forms.frmCALIBRATION, "btnAPPLY")
                End Sub)
            Assert.Contains(Messages, Function(m) m.Contains("Calibration tables written successfully"))
            ' After the apply, the program itself talks to slave address 5.
            Assert.Equal(5, modBUSslave)
            ' A CORRH1 of 10.5 is stored times ten as 105. A REFTEMP1 of -25.5 is stored as -255
            ' in 16-bit two's complement: 65536 - 255 = 65281.
            Assert.Equal(105, ProbeRegister(91))
            Assert.Equal(65281, ProbeRegister(80))
        Finally
            CloseCalibration()
        End Try
    End Sub

    <Fact>
    Public Sub RefusesTablesOutOfOrderDuplicatedOrOutOfBounds()
        OpenCalibration()
        Try
            ' Each entry is a box, a bad value and part of the expected message. The value 5 falls
            ' below the 10 in txtREFRH1. The value -19.95 is only 0.05 from the -20 in
            ' txtREFTEMP1. 1E+20 is the one value meant to fail the check itself.
            For Each Fault In {({"txtREFRH2", "5", "not in ascending order"}),
                               ({"txtREFTEMP2", "-19.95", "less than the minimum difference apart"}),
                               ({"txtCORRH5", "100.5", "RH values out of bounds"}),
                               ({"txtCORRTEMP5", "300", "temperature values out of bounds (-250 to 250°C)"}),
                               ({"txtCORRTEMP5", "1E+20", "could not be checked"})}
                Messages.Clear()
                Run(Sub()
                        ' Each fault is typed in alone, and its box is put back within the same
                        ' Run, so every apply sees only its own fault.
                        Dim Box As Control = Forms.frmCALIBRATION.Controls.Find(Fault(0), True)(0)
                        Dim Before As String = Box.Text
                        Box.Text = Fault(1)
                        ClickOn(Forms.frmCALIBRATION, "btnAPPLY")
                        Box.Text = Before
                    End Sub)
                Assert.Contains(Messages, Function(m) m.Contains(Fault(2)) And m.Contains("Aborting"))
            Next
            ' The registers must still hold 102, 301, 503, 702 and 901, which shows that no
            ' refused apply wrote to the probe.
            Assert.Equal({102, 301, 503, 702, 901}, {91, 93, 95, 97, 99}.Select(Function(r) ProbeRegister(r)))
        Finally
            CloseCalibration()
        End Try
    End Sub

    <Fact>
    Public Sub SavedTablesLoadBackTheSame()
        OpenCalibration()
        ' ChosenFile serves as the path picked in the file dialogs, for save and load alike.
        ChosenFile = IO.Path.Combine(IO.Path.GetTempPath(), "hs3-tables.txt")
        Try
            ' This reads the text of every text box in the panel in control order, so that two
            ' reads can be compared box by box.
            Dim Tables = Function() [Get](Function() Forms.frmCALIBRATION.TableLayoutPanel1.Controls.OfType(Of TextBox).Select(Function(t) t.Text).ToList())
            Dim Saved = Tables()
            Messages.Clear()
            Run(Sub() ClickOn(Forms.frmCALIBRATION, "btnSAVE"))
            Assert.Contains(Messages, Function(m) m.Contains("Calibration tables saved."))
            Assert.Equal(20, IO.File.ReadAllLines(ChosenFile).Length)
            Run(Sub()
                    ' Two boxes change before loading, so an equal result shows that the load
                    ' overwrote them.
                    Forms.frmCALIBRATION.txtCORRH3.Text = "55"
                    Forms.frmCALIBRATION.txtREFTEMP4.Text = "44"
                    ClickOn(Forms.frmCALIBRATION, "btnLOAD")
                End Sub)
            Assert.Contains(Messages, Function(m) m.Contains("Calibration tables loaded."))
            Assert.Equal(Saved, Tables())
        Finally
            CloseCalibration()
            IO.File.Delete(ChosenFile)
        End Try
    End Sub

End Class
