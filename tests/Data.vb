Imports Missions

''' <summary>
''' The rows a test makes for the missions it works with, each under names no other test uses.
''' </summary>
Friend Class Data
    ''' <summary>
    ''' Every name comes from Unique, so two Data objects in one test, as in the report tests, never
    ''' find each other's rows.
    ''' </summary>
    Public Province, Province2, City, City2, Driver, Supplier, Org, Owner, CarKind As String
    Public DriverId, SupplierId, OrgId, CarId, OwnerId As Integer

    Public Sub New()
        Province = Unique("p") : Province2 = Unique("p") : City = Unique("c") : City2 = Unique("c")
        Driver = Unique("d") : Supplier = Unique("s") : Org = Unique("o") : Owner = Unique("w") : CarKind = Unique("k")
        Sql($"insert into mohafaza (thename) values ('{Province}'), ('{Province2}')")
        ' The ids are read in id order, so ids(0) is taken as Province and ids(1) as Province2,
        ' matching the order of the insert above.
        Dim ids = Rows(Of mohafaza)($"select * from mohafaza where thename in ('{Province}', '{Province2}') order by id")
        ' Each city stores both its province's id and its name.
        Sql($"insert into citys (thename, mohid, mohname) values ('{City}', {ids(0).id}, '{Province}'), ('{City2}', {ids(1).id}, '{Province2}')")
        Sql($"insert into malek (fname, lname) values ('{Owner}', 'O')")
        OwnerId = Rows(Of malek)($"select * from malek where fname = '{Owner}'").Single().id
        ' The car's number is not kept, so its id is looked up by its unique kind instead.
        Sql($"insert into cars (no, moror, kind, modl) values ('{Unique("n")}', 'Hama', '{CarKind}', 'M1')")
        CarId = Rows(Of cars)($"select * from cars where kind = '{CarKind}'").Single().id
        ' The driver is tied to this data's owner and car, which the reports and sheets later
        ' show.
        Sql($"insert into drivers (fname, fath, lname, mob1, natio, almalekid, carid) values ('{Driver}', 'Fath', 'Last', '0933', '0101', {OwnerId}, {CarId})")
        DriverId = Rows(Of Drivers)($"select * from drivers where fname = '{Driver}'").Single().id
        Sql($"insert into moared (fname, lname, mob1) values ('{Supplier}', 'S', '1')")
        SupplierId = Rows(Of moared)($"select * from moared where fname = '{Supplier}'").Single().id
        Sql($"insert into orgna (thename) values ('{Org}')")
        OrgId = Rows(Of orgna)($"select * from orgna where thename = '{Org}'").Single().id
        ' Rows made through the gateway reach the program's shared lists only after this reload.
        ReloadLists()
    End Sub

    ''' <summary>
    ''' A mission of this data's driver, car, supplier and organisation, with two route points and
    ''' one distribution area; returns its id.
    ''' </summary>
    Public Function Mission(ref As String, Optional start As String = "", Optional done As Integer = 0, Optional bolisa As Integer = 0, Optional jeha As String = "J1") As Integer
        ' With no start given, the mission starts today, written as yyyy-MM-dd.
        If start = "" Then start = Format(Now, "yyyy-MM-dd")
        ' gid ties the allof row to its pathes rows.
        Dim gid = Unique("g")
        Sql($"insert into allof (gid, dton, mohon, cityon, jehaon, dtexpire, mohexpire, cityexpire, jehaexpire, driverid, carid, theref, dtstart, dtend, orgid, moaredid, help, quant, erias, done, alser, ext, notes, bolisa) values ('{gid}', '{start}', '{Province}', '{City}', '{jeha}', '{start}', '{Province2}', '{City2}', 'J2', {DriverId}, {CarId}, '{ref}', '{start}', '{start}', {OrgId}, {SupplierId}, 'flour', '10', 'A1', {done}, 'R1 - R2', 'x', 'note', {bolisa})")
        ' The two "pp" rows match the route "R1 - R2" in alser, and the "ee" row matches the area
        ' "A1" in erias.
        Sql($"insert into pathes (gid, thename, kind) values ('{gid}', 'R1', 'pp'), ('{gid}', 'R2', 'pp'), ('{gid}', 'A1', 'ee')")
        Return Rows(Of allof)($"select * from allof where gid = '{gid}'").Single().id
    End Function
End Class
