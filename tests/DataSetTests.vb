Imports BrabeDex.My

Public Class DataSetTests
    <Fact>
    Public Sub FormsBoundTableIsFilledThroughItsTableAdapter()
        Db.Clear("Doctor")
        Db.Exec("Insert Into Doctor Values ('10001','Dr One','A','C','S','P','Co','1','H','Heart'), ('10002','Dr Two','A','C','S','P','Co','2','H','Skin')")
        Dim names = Ui.Run(Function()
                               Dim f = MyProject.Forms.frmDoctor
                               ' Fill runs through the table adapter of the form instance reached
                               ' via MyProject.Forms into that form's dataset, and the assertion
                               ' expects both inserted doctors back in insertion order as
                               ' FullName/Speciality pairs.
                               f.DoctorTableAdapter.Fill(f.PharmacyPro12DataSet.Doctor)
                               Return f.PharmacyPro12DataSet.Doctor.Select(Function(r) r.FullName & "/" & r.Speciality).ToList()
                           End Function)
        Assert.Equal({"Dr One/Heart", "Dr Two/Skin"}, names)
    End Sub
End Class
