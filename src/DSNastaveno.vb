' Defines a typed DataSet with one table whose schema is built column by column: many Single
' columns, two Short columns, many String columns, and an auto-numbered Integer ID that serves as
' the primary key. The table's row factory hooks make every row it creates a TNastavenoRow. That
' row class exposes each column as a typed property that casts the stored value and turns a DBNull
' read into a StrongTypingException. The table's row event overrides forward every standard change
' and delete notification as a typed event carrying the TNastavenoRow. Option Strict Off permits
' implicit narrowing conversions in this file, and Option Explicit On still requires every
' variable to be declared.
Option Strict Off
Option Explicit On

Partial Public Class DSNastaveno
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TNastavenoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the whole schema in a fixed order, so each column's ordinal equals its position
        ''' in this sequence and ID ends up last. Every column is created with no expression and
        ''' MappingType.Element, so XML serialization writes each value as a child element. No
        ''' column except ID receives a default value, so a fresh row holds DBNull in all other
        ''' columns until they are assigned. The columnX fields set here are what the typed row
        ''' properties index with, so this must run before any row property is read or written.
        ''' </summary>
        Private Sub InitClass()
            ' Single columns reject values that cannot convert to Single. Reading one while it
            ' holds DBNull goes through the typed getter below and throws, so callers must assign
            ' it or test for DBNull first.
            Me.columnnC1I = New Global.System.Data.DataColumn("nC1I", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnC1I)
            Me.columnnC1T = New Global.System.Data.DataColumn("nC1T", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnC1T)
            Me.columnnCenaADSL = New Global.System.Data.DataColumn("nCenaADSL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaADSL)
            Me.columnnCenaINaDoma = New Global.System.Data.DataColumn("nCenaINaDoma", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaINaDoma)
            Me.columnnCenaInfolimit = New Global.System.Data.DataColumn("nCenaInfolimit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaInfolimit)
            Me.columnnCenaMemobox = New Global.System.Data.DataColumn("nCenaMemobox", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaMemobox)
            Me.columnnCenaMobil = New Global.System.Data.DataColumn("nCenaMobil", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaMobil)
            Me.columnnCenaNajmu = New Global.System.Data.DataColumn("nCenaNajmu", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaNajmu)
            Me.columnnCenaOmezeni = New Global.System.Data.DataColumn("nCenaOmezeni", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaOmezeni)
            Me.columnnCenaPevna = New Global.System.Data.DataColumn("nCenaPevna", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaPevna)
            Me.columnnCenaPoplatky1 = New Global.System.Data.DataColumn("nCenaPoplatky1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaPoplatky1)
            Me.columnnCenaPoplatky2 = New Global.System.Data.DataColumn("nCenaPoplatky2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaPoplatky2)
            Me.columnnCenaPoplatky3 = New Global.System.Data.DataColumn("nCenaPoplatky3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaPoplatky3)
            Me.columnnCenaPoplatky4 = New Global.System.Data.DataColumn("nCenaPoplatky4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaPoplatky4)
            Me.columnnCenaPratele = New Global.System.Data.DataColumn("nCenaPratele", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaPratele)
            Me.columnnCenaSmerovani = New Global.System.Data.DataColumn("nCenaSmerovani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaSmerovani)
            Me.columnnCenaZahranici = New Global.System.Data.DataColumn("nCenaZahranici", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCenaZahranici)
            ' This Short column sits among Single ones, so it only holds whole numbers from -32768
            ' to 32767. Storing 40000 or 1.5 is converted by the column and fails or rounds
            ' instead of keeping the value as given.
            Me.columnnCisloCele = New Global.System.Data.DataColumn("nCisloCele", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloCele)
            ' Back to Single, so fractional values such as 21.5 are stored as given, within
            ' Single's roughly seven significant digits.
            Me.columnnCisloDesetinne = New Global.System.Data.DataColumn("nCisloDesetinne", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloDesetinne)
            Me.columnnCisloDPH = New Global.System.Data.DataColumn("nCisloDPH", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloDPH)
            Me.columnnCisloEucet = New Global.System.Data.DataColumn("nCisloEucet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloEucet)
            Me.columnnCisloINaDoma = New Global.System.Data.DataColumn("nCisloINaDoma", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloINaDoma)
            Me.columnnCisloInfolimit = New Global.System.Data.DataColumn("nCisloInfolimit", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloInfolimit)
            Me.columnnCisloMemobox = New Global.System.Data.DataColumn("nCisloMemobox", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloMemobox)
            Me.columnnCisloMobil = New Global.System.Data.DataColumn("nCisloMobil", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloMobil)
            Me.columnnCisloNajem = New Global.System.Data.DataColumn("nCisloNajem", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloNajem)
            Me.columnnCisloOmezeni = New Global.System.Data.DataColumn("nCisloOmezeni", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloOmezeni)
            Me.columnnCisloPevna = New Global.System.Data.DataColumn("nCisloPevna", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloPevna)
            Me.columnnCisloPomer = New Global.System.Data.DataColumn("nCisloPomer", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloPomer)
            Me.columnnCisloPratele = New Global.System.Data.DataColumn("nCisloPratele", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloPratele)
            Me.columnnCisloSmerovani = New Global.System.Data.DataColumn("nCisloSmerovani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloSmerovani)
            Me.columnnCisloTInternet = New Global.System.Data.DataColumn("nCisloTInternet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloTInternet)
            Me.columnnCisloTVolani = New Global.System.Data.DataColumn("nCisloTVolani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloTVolani)
            Me.columnnCisloZahranici = New Global.System.Data.DataColumn("nCisloZahranici", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCisloZahranici)
            ' First String column; MaxLength is left at its default, so strings of any length are
            ' accepted, and an unassigned value stays DBNull rather than an empty string.
            Me.columnnDruhLinky = New Global.System.Data.DataColumn("nDruhLinky", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDruhLinky)
            Me.columnnDruhPratele = New Global.System.Data.DataColumn("nDruhPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDruhPratele)
            Me.columnnKDPH = New Global.System.Data.DataColumn("nKDPH", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnKDPH)
            Me.columnnNazevADSL = New Global.System.Data.DataColumn("nNazevADSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevADSL)
            Me.columnnNazevDPH = New Global.System.Data.DataColumn("nNazevDPH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevDPH)
            Me.columnnNazevEucet = New Global.System.Data.DataColumn("nNazevEucet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevEucet)
            Me.columnnNazevINaDoma = New Global.System.Data.DataColumn("nNazevINaDoma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevINaDoma)
            Me.columnnNazevInfolimit = New Global.System.Data.DataColumn("nNazevInfolimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevInfolimit)
            Me.columnnNazevMemobox = New Global.System.Data.DataColumn("nNazevMemobox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevMemobox)
            Me.columnnNazevMobil = New Global.System.Data.DataColumn("nNazevMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevMobil)
            Me.columnnNazevNajmu = New Global.System.Data.DataColumn("nNazevNajmu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevNajmu)
            Me.columnnNazevOmezeni = New Global.System.Data.DataColumn("nNazevOmezeni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevOmezeni)
            Me.columnnNazevPevna = New Global.System.Data.DataColumn("nNazevPevna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPevna)
            Me.columnnNazevPomer = New Global.System.Data.DataColumn("nNazevPomer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPomer)
            Me.columnnNazevPoplatky1 = New Global.System.Data.DataColumn("nNazevPoplatky1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPoplatky1)
            Me.columnnNazevPoplatky2 = New Global.System.Data.DataColumn("nNazevPoplatky2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPoplatky2)
            Me.columnnNazevPoplatky3 = New Global.System.Data.DataColumn("nNazevPoplatky3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPoplatky3)
            Me.columnnNazevPoplatky4 = New Global.System.Data.DataColumn("nNazevPoplatky4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPoplatky4)
            Me.columnnNazevPratele = New Global.System.Data.DataColumn("nNazevPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevPratele)
            Me.columnnNazevSmerovana = New Global.System.Data.DataColumn("nNazevSmerovana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevSmerovana)
            Me.columnnNazevZahranici = New Global.System.Data.DataColumn("nNazevZahranici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNazevZahranici)
            Me.columnnPausalEucet = New Global.System.Data.DataColumn("nPausalEucet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPausalEucet)
            Me.columnnPausalInternet = New Global.System.Data.DataColumn("nPausalInternet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPausalInternet)
            Me.columnnPausalVolani = New Global.System.Data.DataColumn("nPausalVolani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPausalVolani)
            Me.columnnPDPH = New Global.System.Data.DataColumn("nPDPH", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPDPH)
            ' Second Short column; the same -32768 to 32767 range and whole-number conversion
            ' apply as for nCisloCele.
            Me.columnnPomer = New Global.System.Data.DataColumn("nPomer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPomer)
            Me.columnnPopisADSL = New Global.System.Data.DataColumn("nPopisADSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisADSL)
            Me.columnnPopisEucet = New Global.System.Data.DataColumn("nPopisEucet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisEucet)
            Me.columnnPopisINaDoma = New Global.System.Data.DataColumn("nPopisINaDoma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisINaDoma)
            Me.columnnPopisInfolimit = New Global.System.Data.DataColumn("nPopisInfolimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisInfolimit)
            Me.columnnPopisMemobox = New Global.System.Data.DataColumn("nPopisMemobox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisMemobox)
            Me.columnnPopisMobil = New Global.System.Data.DataColumn("nPopisMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisMobil)
            Me.columnnPopisNajmu = New Global.System.Data.DataColumn("nPopisNajmu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisNajmu)
            Me.columnnPopisOmezeni = New Global.System.Data.DataColumn("nPopisOmezeni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisOmezeni)
            Me.columnnPopisPevna = New Global.System.Data.DataColumn("nPopisPevna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPevna)
            Me.columnnPopisPoplatky1 = New Global.System.Data.DataColumn("nPopisPoplatky1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPoplatky1)
            Me.columnnPopisPoplatky2 = New Global.System.Data.DataColumn("nPopisPoplatky2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPoplatky2)
            Me.columnnPopisPoplatky3 = New Global.System.Data.DataColumn("nPopisPoplatky3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPoplatky3)
            Me.columnnPopisPoplatky4 = New Global.System.Data.DataColumn("nPopisPoplatky4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPoplatky4)
            Me.columnnPopisPratele = New Global.System.Data.DataColumn("nPopisPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisPratele)
            Me.columnnPopisSmerovani = New Global.System.Data.DataColumn("nPopisSmerovani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisSmerovani)
            Me.columnnPopisZahranici = New Global.System.Data.DataColumn("nPopisZahranici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPopisZahranici)
            Me.columnnSluzbyInternet = New Global.System.Data.DataColumn("nSluzbyInternet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSluzbyInternet)
            Me.columnnSluzbyVolani = New Global.System.Data.DataColumn("nSluzbyVolani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSluzbyVolani)
            ' nT1I and nT1T are String columns, unlike nC1I and nC1T above, which are Single, so
            ' the two pairs cannot be read through the same typed property pattern.
            Me.columnnT1I = New Global.System.Data.DataColumn("nT1I", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnT1I)
            Me.columnnT1T = New Global.System.Data.DataColumn("nT1T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnT1T)
            Me.columnnText150 = New Global.System.Data.DataColumn("nText150", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnText150)
            Me.columnnTextDPH = New Global.System.Data.DataColumn("nTextDPH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextDPH)
            Me.columnnTextEucet = New Global.System.Data.DataColumn("nTextEucet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextEucet)
            Me.columnnTextINaDoma = New Global.System.Data.DataColumn("nTextINaDoma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextINaDoma)
            Me.columnnTextInfolimit = New Global.System.Data.DataColumn("nTextInfolimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextInfolimit)
            Me.columnnTextMemobox = New Global.System.Data.DataColumn("nTextMemobox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextMemobox)
            Me.columnnTextMobil = New Global.System.Data.DataColumn("nTextMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextMobil)
            Me.columnnTextNajem = New Global.System.Data.DataColumn("nTextNajem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextNajem)
            Me.columnnTextPevna = New Global.System.Data.DataColumn("nTextPevna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextPevna)
            Me.columnnTextOMezeni = New Global.System.Data.DataColumn("nTextOMezeni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextOMezeni)
            Me.columnnTextPomer = New Global.System.Data.DataColumn("nTextPomer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextPomer)
            Me.columnnTextPratele = New Global.System.Data.DataColumn("nTextPratele", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextPratele)
            Me.columnnTextSmerovani = New Global.System.Data.DataColumn("nTextSmerovani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextSmerovani)
            Me.columnnTextTInternet = New Global.System.Data.DataColumn("nTextTInternet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextTInternet)
            Me.columnnTextTVolani = New Global.System.Data.DataColumn("nTextTVolani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextTVolani)
            Me.columnnTextZahranici = New Global.System.Data.DataColumn("nTextZahranici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTextZahranici)
            Me.columnnTInternet = New Global.System.Data.DataColumn("nTInternet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTInternet)
            Me.columnnTVolani = New Global.System.Data.DataColumn("nTVolani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTVolani)
            Me.columnnVcetneUdrzby = New Global.System.Data.DataColumn("nVcetneUdrzby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnVcetneUdrzby)
            ' Added last, so ID is the final column by ordinal; code that reads columns by index
            ' must account for it after all the named value columns.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' The final true marks this constraint as the primary key, so the table's PrimaryKey
            ' becomes ID, Rows.Find can look up a row by its ID, and adding a second row with an
            ' existing ID raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' With the default seed 0 and step 1, the first row created gets ID 0, the next 1, and
            ' so on. If a row with an explicit ID of 5 is added, the counter moves past it and the
            ' next generated row gets 6.
            Me.columnID.AutoIncrement = true
            ' Because AutoIncrement fills ID on every new row, this only rejects an explicit
            ' attempt to set ID to DBNull.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        ''' <summary>
        ''' NewRow calls NewRowFromBuilder below, which always builds a TNastavenoRow, so this cast
        ''' cannot fail. The returned row is detached until passed to Rows.Add. Its ID is drawn when
        ''' the row is created, so a row that is never added still consumes that number.
        ''' </summary>
        Public Function NewTNastavenoRow() As TNastavenoRow
            Return CType(Me.NewRow,TNastavenoRow)
        End Function
        
        ''' <summary>
        ''' Every row the base table creates passes through this hook, whether from NewRow, loading
        ''' or merging. That is why each row in the table is a TNastavenoRow and why the casts in
        ''' the event overrides succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TNastavenoRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder builds, because the base class uses this
        ''' type when it creates arrays of rows, for example for Select results.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TNastavenoRow)
        End Function
        
        ''' <summary>
        ''' Calling the base first lets ordinary RowChanged handlers run before the typed event. The
        ''' typed event then carries the same row, cast to TNastavenoRow, and the action, such as
        ''' Add, Change or Commit.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TNastavenoRowChanged(Me, New TNastavenoRowChangeEvent(CType(e.Row,TNastavenoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied, with the proposed values visible on the row. An
        ''' exception thrown by a handler propagates out of the edit or add that triggered it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TNastavenoRowChanging(Me, New TNastavenoRowChangeEvent(CType(e.Row,TNastavenoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted. For an added row that was never accepted, the row is
        ''' already gone from the table, so handlers should not read its current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TNastavenoRowDeleted(Me, New TNastavenoRowChangeEvent(CType(e.Row,TNastavenoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion while the row's values are still readable, so this is the point
        ''' to inspect what is about to be removed.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TNastavenoRowDeleting(Me, New TNastavenoRowChangeEvent(CType(e.Row,TNastavenoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove discards the row outright, the same as Delete followed by AcceptChanges, so
        ''' no deleted-row state remains for a later adapter update. Passing a row that belongs to
        ''' another table raises an exception.
        ''' </summary>
        Public Sub RemoveTNastavenoRow(ByVal row As TNastavenoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TNastavenoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend so only this assembly can call it; in practice rows are built through the table's
        ''' NewRowFromBuilder, which supplies the builder tied to this table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table already cast, so each property can reach its column object
            ' without a lookup by name; the cast fails if the builder belongs to a table of
            ' another type.
            Me.tableTNastaveno = CType(Me.Table,TNastavenoDataTable)
        End Sub
        
        ''' <summary>
        ''' Every property below follows the same pattern. The getter indexes the row by the cached
        ''' column object and casts to the column's type, and the setter writes through the same
        ''' indexer, so each assignment raises the table's RowChanging and RowChanged events.
        ''' </summary>
        Public Property nC1I() As Single
            Get
                Try 
                    ' The column only accepts Single values or DBNull, so the cast here can fail
                    ' only when the row holds DBNull. Example: on a row just made by
                    ' NewTNastavenoRow, reading nC1I before assigning it ends up in the Catch.
                    Return CType(Me(Me.tableTNastaveno.nC1IColumn),Single)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure so callers get a StrongTypingException, with the
                    ' original InvalidCastException kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The property type is Single, so DBNull cannot be stored through this setter;
                ' clearing the column needs the untyped indexer with DBNull.Value.
                Me(Me.tableTNastaveno.nC1IColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read as nC1I, against its own column; the two values are independent, and
        ''' assigning one leaves the other DBNull.
        ''' </summary>
        Public Property nC1T() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nC1TColumn),Single)
                Catch e As Global.System.InvalidCastException
                    ' Reached only for DBNull, for the same reason as in nC1I: the column's type
                    ' admits no other non-Single value.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nC1TColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the nCenaADSL column; a freshly created row throws here until a value has been
        ''' stored.
        ''' </summary>
        Public Property nCenaADSL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaADSLColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Each assignment runs the table's change events, so a RowChanging handler that
                ' throws prevents the value from being stored.
                Me(Me.tableTNastaveno.nCenaADSLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern; the stored Single is returned unchanged, so a value such as 0.1 comes back
        ''' with Single precision rather than as an exact decimal.
        ''' </summary>
        Public Property nCenaINaDoma() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaINaDomaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaINaDomaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read; a stored 0 is a real value and returns normally, and only DBNull
        ''' throws.
        ''' </summary>
        Public Property nCenaInfolimit() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaInfolimitColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaInfolimitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for nCenaMemobox; the column ordinal follows its creation order in
        ''' InitClass.
        ''' </summary>
        Public Property nCenaMemobox() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaMemoboxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaMemoboxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern; callers holding a Double must narrow it to Single on assignment, which can
        ''' lose digits beyond about seven significant figures.
        ''' </summary>
        Public Property nCenaMobil() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaMobilColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaMobilColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read of the nCenaNajmu column; the setter writes through the indexer and so
        ''' raises the row events.
        ''' </summary>
        Public Property nCenaNajmu() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaNajmuColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaNajmuColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern; an exception from this getter means the column was never assigned on this
        ''' row, or was cleared through the untyped indexer.
        ''' </summary>
        Public Property nCenaOmezeni() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaOmezeniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaOmezeniColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for nCenaPevna, read and written by the cached column object rather than by
        ''' name.
        ''' </summary>
        Public Property nCenaPevna() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaPevnaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaPevnaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of four parallel properties, nCenaPoplatky1 to nCenaPoplatky4, each tied to its
        ''' own column, so filling one leaves the others DBNull.
        ''' </summary>
        Public Property nCenaPoplatky1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaPoplatky1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaPoplatky1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second of the four numbered columns, with the same DBNull behavior as nCenaPoplatky1.
        ''' </summary>
        Public Property nCenaPoplatky2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaPoplatky2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaPoplatky2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Third of the numbered columns; reading it on a row where only nCenaPoplatky1 was set
        ''' still throws.
        ''' </summary>
        Public Property nCenaPoplatky3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaPoplatky3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaPoplatky3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fourth of the numbered columns; its setter, like the others, cannot clear the value back
        ''' to DBNull.
        ''' </summary>
        Public Property nCenaPoplatky4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaPoplatky4Column),Single)
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping as the other getters: the inner InvalidCastException is kept
                    ' and the message always reports DBNull.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTNastaveno.nCenaPoplatky4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read for nCenaPratele; a new row needs this column assigned before any code
        ''' reads it through this property.
        ''' </summary>
        Public Property nCenaPratele() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTNastaveno.nCenaPrateleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the row indexer, so the typed row events fire exactly as for
                ' every other property.
                Me(Me.tableTNastaveno.nCenaPrateleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
