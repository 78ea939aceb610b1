Imports System.Drawing
Imports Microsoft.Win32
Imports Mono.Data.Sqlite
Imports MySql.Data.MySqlClient
Imports Xunit

' Runs against MariaDB on 127.0.0.1:3306 (hosts/start.sh) in its own database parttest.
Public Class PartTests
    Implements IDisposable

    ''' <summary>
    ''' There is no database in this string, so the constructor and Dispose can drop and create
    ''' parttest through it.
    ''' </summary>
    Const Server = "server=127.0.0.1;port=3306;user id=root;password=YOUR_DB_PASSWORD;"
    ReadOnly con As New MySqlConnection(Server & "database=parttest")
    ReadOnly p As New Pelvivel

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test starts with an empty parttest.item.
    ''' </summary>
    Public Sub New()
        Using c As New MySqlConnection(Server)
            c.Open()
            ' The one command runs all three statements.
            Call New MySqlCommand("drop database if exists parttest; create database parttest;" &
                "create table parttest.item (id int auto_increment primary key, name varchar(50), qty int, img longblob)", c).ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The connection is closed before the database it points at is dropped.
        con.Close()
        Using c As New MySqlConnection(Server)
            c.Open()
            Call New MySqlCommand("drop database parttest", c).ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub FieldHelpersInsertUpdateAndLookUp()
        Dim v As String = ""
        p.FRefresh()
        ' The name holds a single quote and a trailing backslash. The row inserts and is found
        ' later by GetField and CheckExistByField, so the helpers escape both characters.
        p.FPrepare("name", "O'Neil\", 0)
        p.FPrepare("qty", "5", 1)
        ' Fadd inserts row 1 from the prepared fields. A table that does not exist gives False
        ' rather than an exception.
        Assert.True(p.Fadd(con, "item"))
        Assert.False(p.Fadd(con, "nosuch"))
        ' The type flag "s" or "n" goes with each value. With "n", the value "x" fails.
        Assert.True(p.addField(con, "item", "name", "s", "Ann"))
        Assert.True(p.addField(con, "item", "qty", "n", "7"))
        Assert.False(p.addField(con, "item", "qty", "n", "x"))
        ' Where name is Ann, qty becomes 8. Then, where qty is 8, name becomes Bob. Row 2 ends as
        ' Bob with qty 8, and row 3 still has qty 7.
        Assert.True(p.UpdateField(con, "item", "name", "s", "Ann", "qty", "n", "8"))
        Assert.True(p.UpdateField(con, "item", "qty", "n", "8", "name", "s", "Bob"))
        Assert.False(p.UpdateField(con, "item", "qty", "n", "x", "name", "s", "Bob"))

        Assert.True(p.GetField(con, "item", "name", "s", "O'Neil\", "qty", v))
        Assert.Equal("5", v)
        ' The optional last argument names the database.
        Assert.True(p.GetField(con, "item", "qty", "n", "8", "name", v, "parttest"))
        Assert.Equal("Bob", v)
        ' With two conditions, name Bob and qty 8, the id found is 2.
        Assert.True(p.GetField(con, "item", "name", "s", "Bob", "qty", "n", "8", "id", v))
        Assert.Equal("2", v)
        Assert.False(p.GetField(con, "item", "name", "s", "Ann", "qty", v))

        Assert.True(p.CheckExistByField(con, "item", "name", "s", "Bob", "qty", "n", "8"))
        ' With qty compared as the string "7", Bob's row does not match, because its qty is 8.
        Assert.False(p.CheckExistByField(con, "item", "name", "s", "Bob", "qty", "s", "7"))
        ' An empty second field adds no condition, so qty 7 alone finds row 3.
        Assert.True(p.CheckExistByField(con, "item", "qty", "n", "7", "", "", ""))
        Assert.True(p.CheckExistByField(con, "item", "name", "s", "O'Neil\"))
        Assert.False(p.CheckExistByField(con, "item", "name", "s", "Ann", "parttest"))
        ' Comparing id with the value "id" matches every row, which gives the count of all 3 rows.
        Assert.Equal(3, p.CheckExistByFieldCountRow(con, "item", "id", "n", "id"))

        Assert.True(p.CheckExistAndDeleteAll(con, "item", "qty", "n", "8"))
        Assert.False(p.CheckExistAndDeleteAll(con, "nosuch", "qty", "n", "8"))
        Assert.False(p.CheckExistBySql(con, "select * from item where qty = 8"))
        Assert.Equal(2L, p.Total_Record_Count(con, "item"))
        ' The result is 3 although two rows remain, so this is not a row count.
        Assert.Equal(3L, p.get_last_added_id(con, "item", "id"))
        Assert.Equal(3L, p.get_last_added_id(con, "item", "id", "parttest"))
    End Sub

    <Fact>
    Public Sub AddUpdateDeleteWithImageAndTransaction()
        Dim img As New Bitmap(4, 4)
        ' The connection is opened here so that the transaction can be started on it.
        con.Open()
        Dim tr = con.BeginTransaction()
        Assert.True(p.add("insert into item (name, img) values ('pic', @img)", img, con, tr))
        Assert.True(p.update("update item set qty = 1 where name = 'pic'", Nothing, con, tr))
        ' Inside the transaction, a delete that matches no row still gives True. Outside one,
        ' deleting "b" a second time gives False.
        Assert.True(p.delete("delete from item where name = 'none'", con, tr))
        ' After the rollback, none of the three statements has left a row.
        tr.Rollback()
        Assert.Equal(0, p.getTable("select * from item", con).Rows.Count)

        Assert.True(p.add("insert into item (name, img) values ('pic', @img)", img, con))
        Assert.Equal(Of Byte)(&HFF, p.getTable("select img from item", con).Rows(0)(0)(0))
        ' Passing Nothing binds DBNull to @img, which clears the stored image.
        Assert.True(p.update("update item set img = @img where name = 'pic'", Nothing, con))
        Assert.IsType(Of DBNull)(p.getTable("select img from item", con).Rows(0)(0))
        ' An update that matches no row gives False even when an image is passed.
        Assert.False(p.update("update item set qty = 2 where name = 'none'", img, con))
        Assert.True(p.add("insert into item (qty) values (3)", Nothing, con, False))
        ' Unless bypassed, the statement's backslashes are escaped and its quotes kept.
        Assert.True(p.add("insert into item (name) values ('a\b')", Nothing, con, False))
        ' The select's literal 'a\\b' is MySQL for a\b, so the stored value kept its backslash.
        Assert.Equal(1, p.getTable("select * from item where name = 'a\\b'", con).Rows.Count)
        Assert.True(p.add("insert into item (name) values ('a')", Nothing, con, True))
        Assert.True(p.add("insert into item (name) values ('b')", con))
        Assert.False(p.add("insert into nosuch values (1)", con))
        ' getTable lets a MySqlException through instead of returning an empty table.
        Assert.Throws(Of MySqlException)(Function() p.getTable("select * from nosuch", con))
        Assert.True(p.delete("delete from item where name = 'b'", con))
        Assert.False(p.delete("delete from item where name = 'b'", con))
        ' Four rows remain: pic, the qty-3 row, a\b and a.
        Assert.Equal(4, p.getTable("select * from item", con).Rows.Count)
    End Sub

    <Fact>
    Public Sub ReplaceAndFormatString2Number()
        ' Backslashes and single quotes are doubled, and the double quote is left as it is.
        Assert.Equal("a\\b''c""", p.replace("a\b'c"""))
        ' The invariant culture fixes the separators, giving a comma for groups and a point for
        ' decimals.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Assert.Equal("1,234.50", p.FormatString2Number("1234.5"))
        Assert.Equal("", p.FormatString2Number(""))
    End Sub

    ' The Access helpers on an SQLite file, through stubs/OleDb.vb; ? takes the image by position.
    <Fact>
    Public Sub AccessHelpersOnTheLocalFile()
        Dim file = IO.Path.GetTempFileName()
        Using c As New SqliteConnection("Data Source=" & file)
            c.Open()
            Call New SqliteCommand("create table ibsguser (userid text, concurrent int, paperid text, img blob)", c).ExecuteNonQuery()
        End Using
        ' The OleDbConnection type is looked up by name in Pelvivel's assembly, so the helpers get
        ' the type they take.
        Dim db = Activator.CreateInstance(GetType(Pelvivel).Assembly.GetType("System.Data.OleDb.OleDbConnection"),
                                          "Provider=Microsoft.ACE.OLEDB.12.0;Data Source='" & file & "';Jet OLEDB:Database Password=x")
        db.Open()
        ' The ? placeholder receives the bitmap.
        Assert.True(p.addAccess("insert into ibsguser (userid, concurrent, img) values ('u1', 1, ?)", New Bitmap(2, 2), db))
        Assert.True(p.addAccess("insert into ibsguser (userid, concurrent) values ('u2', 1)", Nothing, db))
        Assert.False(p.addAccess("insert into nosuch values (1)", Nothing, db))
        Assert.True(p.updateAccess("update ibsguser set paperid = 'p' where userid = 'u1'", Nothing, db))
        Assert.False(p.updateAccess("update ibsguser set paperid = 'p' where userid = 'none'", Nothing, db))
        Dim t As DataTable = p.getTableAccess("select * from ibsguser order by userid", db)
        Assert.Equal(2, t.Rows.Count)
        ' Ordering by userid puts u1, the updated row with the image, first.
        Assert.Equal("p", t.Rows(0)("paperid"))
        Assert.Equal(Of Byte)(&HFF, t.Rows(0)("img")(0))
        Assert.True(p.CheckExistBySqlAccess(db, "select * from ibsguser where userid = 'u1'"))
        ' Any row returned counts as existing.
        Assert.True(p.CheckExistBySqlAccess(db, "select * from ibsguser"))
        db.Close()
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub RegistryCreateReadSet()
        ' Mono's registry in a folder of its own, with the SOFTWARE key that Windows always has.
        Dim store = IO.Path.Combine(IO.Path.GetTempPath(), "parttest-registry")
        ' Setting this before the registry is first used points Mono's registry at a folder of the
        ' test's own.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", store)
        Registry.LocalMachine.CreateSubKey("SOFTWARE")
        Dim r As New TCRegistry, v As String = ""
        Try
            ' The last part of the path is the value name and the rest is the key under SOFTWARE.
            ' The key and the value Red are created and returned in v.
            Assert.True(r.check_get_and_Create("parttest\App\Ui\Color", "Red", v))
            Assert.True(r.check_Registry("parttest\App\Ui"))
            Assert.True(r.get_regvalue("parttest\App\Ui", "Color", v))
            Assert.Equal("Red", v)
            Assert.True(r.set_regvalue("parttest\App\Ui", "Color", "Blue"))
            Assert.True(r.check_RegistryParentandKey("parttest\App\Ui", "Color", v))
            Assert.Equal("Blue", v)
            ' A value that exists is read, not replaced by the default.
            v = ""
            Assert.True(r.check_get_and_Create("parttest\App\Ui\Color", "Red", v))
            Assert.Equal("Blue", v)

            ' A path of one or two parts is refused, as are keys that do not exist.
            Assert.False(r.check_get_and_Create("parttest", "x", v))
            Assert.False(r.check_get_and_Create("parttest\Color", "x", v))
            Assert.False(r.check_Registry("parttest\Missing"))
            Assert.False(r.check_RegistryParentandKey("parttest\Missing", "Color", v))
            Assert.False(r.set_regvalue("parttest\Missing", "Color", "x"))
            Assert.False(r.get_regvalue("parttest\Missing", "Color", v))
            ' After these failures v is empty.
            Assert.Equal("", v)
        Finally
            ' Cleanup runs even when an assertion fails. False means a missing key is not an
            ' error.
            Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\parttest", False)
            IO.Directory.Delete(store, True)
        End Try
    End Sub
End Class
