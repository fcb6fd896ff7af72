' Names and headers of the grid columns that FormServer's designer creates (StringTable). A name holds
' the column's own name; a header whose name gives only a number holds no text.
Public Class StringTable
    Public Class Entries
        Public Shared Function DataGridViewTextBoxColumn1873Name() As String
            Return "DataGridViewTextBoxColumn1873"
        End Function
        Public Shared Function ColumnHeader01() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1874Name() As String
            Return "DataGridViewTextBoxColumn1874"
        End Function
        Public Shared Function ColumnHeader02() As String
            Return ""
        End Function
        Public Shared Function DataGridViewCheckBoxColumn396Name() As String
            Return "DataGridViewCheckBoxColumn396"
        End Function
        Public Shared Function ColumnHeader03() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1875Name() As String
            Return "DataGridViewTextBoxColumn1875"
        End Function
        Public Shared Function ColumnHeader04() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1876Name() As String
            Return "DataGridViewTextBoxColumn1876"
        End Function
        Public Shared Function ColumnHeader05() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1877Name() As String
            Return "DataGridViewTextBoxColumn1877"
        End Function
        Public Shared Function ColumnHeader06() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1878Name() As String
            Return "DataGridViewTextBoxColumn1878"
        End Function
        Public Shared Function ColumnHeader07() As String
            Return ""
        End Function
        Public Shared Function DataGridViewCheckBoxColumn397Name() As String
            Return "DataGridViewCheckBoxColumn397"
        End Function
        Public Shared Function ColumnHeader08() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1879Name() As String
            Return "DataGridViewTextBoxColumn1879"
        End Function
        Public Shared Function ColumnHeader09() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1880Name() As String
            Return "DataGridViewTextBoxColumn1880"
        End Function
        Public Shared Function ColumnHeader10() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1881Name() As String
            Return "DataGridViewTextBoxColumn1881"
        End Function
        Public Shared Function ColumnHeader11() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1882Name() As String
            Return "DataGridViewTextBoxColumn1882"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1883Name() As String
            Return "DataGridViewTextBoxColumn1883"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn398Name() As String
            Return "DataGridViewCheckBoxColumn398"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1884Name() As String
            Return "DataGridViewTextBoxColumn1884"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1885Name() As String
            Return "DataGridViewTextBoxColumn1885"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1886Name() As String
            Return "DataGridViewTextBoxColumn1886"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1887Name() As String
            Return "DataGridViewTextBoxColumn1887"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn399Name() As String
            Return "DataGridViewCheckBoxColumn399"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1282Name() As String
            Return "DataGridViewTextBoxColumn1282"
        End Function
        Public Shared Function ColumnHeader12() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1283Name() As String
            Return "DataGridViewTextBoxColumn1283"
        End Function
        Public Shared Function ColumnHeader13() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1284Name() As String
            Return "DataGridViewTextBoxColumn1284"
        End Function
        Public Shared Function ColumnHeader14() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1285Name() As String
            Return "DataGridViewTextBoxColumn1285"
        End Function
        Public Shared Function ColumnHeader15() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1286Name() As String
            Return "DataGridViewTextBoxColumn1286"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1287Name() As String
            Return "DataGridViewTextBoxColumn1287"
        End Function
        Public Shared Function ColumnHeader16() As String
            Return ""
        End Function
        Public Shared Function DataGridViewCheckBoxColumn266Name() As String
            Return "DataGridViewCheckBoxColumn266"
        End Function
        Public Shared Function ColumnHeader17() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1288Name() As String
            Return "DataGridViewTextBoxColumn1288"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1289Name() As String
            Return "DataGridViewTextBoxColumn1289"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1290Name() As String
            Return "DataGridViewTextBoxColumn1290"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1291Name() As String
            Return "DataGridViewTextBoxColumn1291"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn267Name() As String
            Return "DataGridViewCheckBoxColumn267"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1292Name() As String
            Return "DataGridViewTextBoxColumn1292"
        End Function
        Public Shared Function ColumnHeader18() As String
            Return ""
        End Function
        Public Shared Function DataGridViewTextBoxColumn1293Name() As String
            Return "DataGridViewTextBoxColumn1293"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1294Name() As String
            Return "DataGridViewTextBoxColumn1294"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1295Name() As String
            Return "DataGridViewTextBoxColumn1295"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn268Name() As String
            Return "DataGridViewCheckBoxColumn268"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1306Name() As String
            Return "DataGridViewTextBoxColumn1306"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1307Name() As String
            Return "DataGridViewTextBoxColumn1307"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1308Name() As String
            Return "DataGridViewTextBoxColumn1308"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1309Name() As String
            Return "DataGridViewTextBoxColumn1309"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1310Name() As String
            Return "DataGridViewTextBoxColumn1310"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1311Name() As String
            Return "DataGridViewTextBoxColumn1311"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn271Name() As String
            Return "DataGridViewCheckBoxColumn271"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1312Name() As String
            Return "DataGridViewTextBoxColumn1312"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1313Name() As String
            Return "DataGridViewTextBoxColumn1313"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1314Name() As String
            Return "DataGridViewTextBoxColumn1314"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1888Name() As String
            Return "DataGridViewTextBoxColumn1888"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn272Name() As String
            Return "DataGridViewCheckBoxColumn272"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1913Name() As String
            Return "DataGridViewTextBoxColumn1913"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1914Name() As String
            Return "DataGridViewTextBoxColumn1914"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1915Name() As String
            Return "DataGridViewTextBoxColumn1915"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1916Name() As String
            Return "DataGridViewTextBoxColumn1916"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1917Name() As String
            Return "DataGridViewTextBoxColumn1917"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1918Name() As String
            Return "DataGridViewTextBoxColumn1918"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn405Name() As String
            Return "DataGridViewCheckBoxColumn405"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1919Name() As String
            Return "DataGridViewTextBoxColumn1919"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1920Name() As String
            Return "DataGridViewTextBoxColumn1920"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1921Name() As String
            Return "DataGridViewTextBoxColumn1921"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1922Name() As String
            Return "DataGridViewTextBoxColumn1922"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn406Name() As String
            Return "DataGridViewCheckBoxColumn406"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1923Name() As String
            Return "DataGridViewTextBoxColumn1923"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1924Name() As String
            Return "DataGridViewTextBoxColumn1924"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1925Name() As String
            Return "DataGridViewTextBoxColumn1925"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1926Name() As String
            Return "DataGridViewTextBoxColumn1926"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1927Name() As String
            Return "DataGridViewTextBoxColumn1927"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1928Name() As String
            Return "DataGridViewTextBoxColumn1928"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn407Name() As String
            Return "DataGridViewCheckBoxColumn407"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1929Name() As String
            Return "DataGridViewTextBoxColumn1929"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1930Name() As String
            Return "DataGridViewTextBoxColumn1930"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1931Name() As String
            Return "DataGridViewTextBoxColumn1931"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1932Name() As String
            Return "DataGridViewTextBoxColumn1932"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn408Name() As String
            Return "DataGridViewCheckBoxColumn408"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1933Name() As String
            Return "DataGridViewTextBoxColumn1933"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1934Name() As String
            Return "DataGridViewTextBoxColumn1934"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1935Name() As String
            Return "DataGridViewTextBoxColumn1935"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1936Name() As String
            Return "DataGridViewTextBoxColumn1936"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1937Name() As String
            Return "DataGridViewTextBoxColumn1937"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1938Name() As String
            Return "DataGridViewTextBoxColumn1938"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn409Name() As String
            Return "DataGridViewCheckBoxColumn409"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1939Name() As String
            Return "DataGridViewTextBoxColumn1939"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1940Name() As String
            Return "DataGridViewTextBoxColumn1940"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1941Name() As String
            Return "DataGridViewTextBoxColumn1941"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1942Name() As String
            Return "DataGridViewTextBoxColumn1942"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn410Name() As String
            Return "DataGridViewCheckBoxColumn410"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1943Name() As String
            Return "DataGridViewTextBoxColumn1943"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1944Name() As String
            Return "DataGridViewTextBoxColumn1944"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1945Name() As String
            Return "DataGridViewTextBoxColumn1945"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1946Name() As String
            Return "DataGridViewTextBoxColumn1946"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1947Name() As String
            Return "DataGridViewTextBoxColumn1947"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1948Name() As String
            Return "DataGridViewTextBoxColumn1948"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn411Name() As String
            Return "DataGridViewCheckBoxColumn411"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1949Name() As String
            Return "DataGridViewTextBoxColumn1949"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1950Name() As String
            Return "DataGridViewTextBoxColumn1950"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1951Name() As String
            Return "DataGridViewTextBoxColumn1951"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1952Name() As String
            Return "DataGridViewTextBoxColumn1952"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn412Name() As String
            Return "DataGridViewCheckBoxColumn412"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1953Name() As String
            Return "DataGridViewTextBoxColumn1953"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1954Name() As String
            Return "DataGridViewTextBoxColumn1954"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1955Name() As String
            Return "DataGridViewTextBoxColumn1955"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1956Name() As String
            Return "DataGridViewTextBoxColumn1956"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1957Name() As String
            Return "DataGridViewTextBoxColumn1957"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1958Name() As String
            Return "DataGridViewTextBoxColumn1958"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn413Name() As String
            Return "DataGridViewCheckBoxColumn413"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1959Name() As String
            Return "DataGridViewTextBoxColumn1959"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1960Name() As String
            Return "DataGridViewTextBoxColumn1960"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1961Name() As String
            Return "DataGridViewTextBoxColumn1961"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1962Name() As String
            Return "DataGridViewTextBoxColumn1962"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn414Name() As String
            Return "DataGridViewCheckBoxColumn414"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1963Name() As String
            Return "DataGridViewTextBoxColumn1963"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1964Name() As String
            Return "DataGridViewTextBoxColumn1964"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1965Name() As String
            Return "DataGridViewTextBoxColumn1965"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1966Name() As String
            Return "DataGridViewTextBoxColumn1966"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1967Name() As String
            Return "DataGridViewTextBoxColumn1967"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1968Name() As String
            Return "DataGridViewTextBoxColumn1968"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn415Name() As String
            Return "DataGridViewCheckBoxColumn415"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1969Name() As String
            Return "DataGridViewTextBoxColumn1969"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1970Name() As String
            Return "DataGridViewTextBoxColumn1970"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1971Name() As String
            Return "DataGridViewTextBoxColumn1971"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1972Name() As String
            Return "DataGridViewTextBoxColumn1972"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn416Name() As String
            Return "DataGridViewCheckBoxColumn416"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1973Name() As String
            Return "DataGridViewTextBoxColumn1973"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1974Name() As String
            Return "DataGridViewTextBoxColumn1974"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1975Name() As String
            Return "DataGridViewTextBoxColumn1975"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1976Name() As String
            Return "DataGridViewTextBoxColumn1976"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1977Name() As String
            Return "DataGridViewTextBoxColumn1977"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1978Name() As String
            Return "DataGridViewTextBoxColumn1978"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn417Name() As String
            Return "DataGridViewCheckBoxColumn417"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1979Name() As String
            Return "DataGridViewTextBoxColumn1979"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1980Name() As String
            Return "DataGridViewTextBoxColumn1980"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1981Name() As String
            Return "DataGridViewTextBoxColumn1981"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1982Name() As String
            Return "DataGridViewTextBoxColumn1982"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn418Name() As String
            Return "DataGridViewCheckBoxColumn418"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1983Name() As String
            Return "DataGridViewTextBoxColumn1983"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1984Name() As String
            Return "DataGridViewTextBoxColumn1984"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1985Name() As String
            Return "DataGridViewTextBoxColumn1985"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1986Name() As String
            Return "DataGridViewTextBoxColumn1986"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1987Name() As String
            Return "DataGridViewTextBoxColumn1987"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1988Name() As String
            Return "DataGridViewTextBoxColumn1988"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn419Name() As String
            Return "DataGridViewCheckBoxColumn419"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1989Name() As String
            Return "DataGridViewTextBoxColumn1989"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1990Name() As String
            Return "DataGridViewTextBoxColumn1990"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1991Name() As String
            Return "DataGridViewTextBoxColumn1991"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1992Name() As String
            Return "DataGridViewTextBoxColumn1992"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn420Name() As String
            Return "DataGridViewCheckBoxColumn420"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1993Name() As String
            Return "DataGridViewTextBoxColumn1993"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1994Name() As String
            Return "DataGridViewTextBoxColumn1994"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1995Name() As String
            Return "DataGridViewTextBoxColumn1995"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1996Name() As String
            Return "DataGridViewTextBoxColumn1996"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1997Name() As String
            Return "DataGridViewTextBoxColumn1997"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1998Name() As String
            Return "DataGridViewTextBoxColumn1998"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn421Name() As String
            Return "DataGridViewCheckBoxColumn421"
        End Function
        Public Shared Function DataGridViewTextBoxColumn1999Name() As String
            Return "DataGridViewTextBoxColumn1999"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2000Name() As String
            Return "DataGridViewTextBoxColumn2000"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2001Name() As String
            Return "DataGridViewTextBoxColumn2001"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2002Name() As String
            Return "DataGridViewTextBoxColumn2002"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn422Name() As String
            Return "DataGridViewCheckBoxColumn422"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2003Name() As String
            Return "DataGridViewTextBoxColumn2003"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2004Name() As String
            Return "DataGridViewTextBoxColumn2004"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2005Name() As String
            Return "DataGridViewTextBoxColumn2005"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2006Name() As String
            Return "DataGridViewTextBoxColumn2006"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2007Name() As String
            Return "DataGridViewTextBoxColumn2007"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2008Name() As String
            Return "DataGridViewTextBoxColumn2008"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn423Name() As String
            Return "DataGridViewCheckBoxColumn423"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2009Name() As String
            Return "DataGridViewTextBoxColumn2009"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2010Name() As String
            Return "DataGridViewTextBoxColumn2010"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2011Name() As String
            Return "DataGridViewTextBoxColumn2011"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2012Name() As String
            Return "DataGridViewTextBoxColumn2012"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn424Name() As String
            Return "DataGridViewCheckBoxColumn424"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2013Name() As String
            Return "DataGridViewTextBoxColumn2013"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2014Name() As String
            Return "DataGridViewTextBoxColumn2014"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2015Name() As String
            Return "DataGridViewTextBoxColumn2015"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2016Name() As String
            Return "DataGridViewTextBoxColumn2016"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2017Name() As String
            Return "DataGridViewTextBoxColumn2017"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2018Name() As String
            Return "DataGridViewTextBoxColumn2018"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn425Name() As String
            Return "DataGridViewCheckBoxColumn425"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2019Name() As String
            Return "DataGridViewTextBoxColumn2019"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2020Name() As String
            Return "DataGridViewTextBoxColumn2020"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2021Name() As String
            Return "DataGridViewTextBoxColumn2021"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2022Name() As String
            Return "DataGridViewTextBoxColumn2022"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn426Name() As String
            Return "DataGridViewCheckBoxColumn426"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2023Name() As String
            Return "DataGridViewTextBoxColumn2023"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2024Name() As String
            Return "DataGridViewTextBoxColumn2024"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2025Name() As String
            Return "DataGridViewTextBoxColumn2025"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2026Name() As String
            Return "DataGridViewTextBoxColumn2026"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2027Name() As String
            Return "DataGridViewTextBoxColumn2027"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2028Name() As String
            Return "DataGridViewTextBoxColumn2028"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn427Name() As String
            Return "DataGridViewCheckBoxColumn427"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2029Name() As String
            Return "DataGridViewTextBoxColumn2029"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2030Name() As String
            Return "DataGridViewTextBoxColumn2030"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2031Name() As String
            Return "DataGridViewTextBoxColumn2031"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2032Name() As String
            Return "DataGridViewTextBoxColumn2032"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn428Name() As String
            Return "DataGridViewCheckBoxColumn428"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2033Name() As String
            Return "DataGridViewTextBoxColumn2033"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2034Name() As String
            Return "DataGridViewTextBoxColumn2034"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2035Name() As String
            Return "DataGridViewTextBoxColumn2035"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2036Name() As String
            Return "DataGridViewTextBoxColumn2036"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2037Name() As String
            Return "DataGridViewTextBoxColumn2037"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2038Name() As String
            Return "DataGridViewTextBoxColumn2038"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn429Name() As String
            Return "DataGridViewCheckBoxColumn429"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2039Name() As String
            Return "DataGridViewTextBoxColumn2039"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2040Name() As String
            Return "DataGridViewTextBoxColumn2040"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2041Name() As String
            Return "DataGridViewTextBoxColumn2041"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2042Name() As String
            Return "DataGridViewTextBoxColumn2042"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn430Name() As String
            Return "DataGridViewCheckBoxColumn430"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2043Name() As String
            Return "DataGridViewTextBoxColumn2043"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2044Name() As String
            Return "DataGridViewTextBoxColumn2044"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2045Name() As String
            Return "DataGridViewTextBoxColumn2045"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2046Name() As String
            Return "DataGridViewTextBoxColumn2046"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2047Name() As String
            Return "DataGridViewTextBoxColumn2047"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2048Name() As String
            Return "DataGridViewTextBoxColumn2048"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn431Name() As String
            Return "DataGridViewCheckBoxColumn431"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2049Name() As String
            Return "DataGridViewTextBoxColumn2049"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2050Name() As String
            Return "DataGridViewTextBoxColumn2050"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2051Name() As String
            Return "DataGridViewTextBoxColumn2051"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2052Name() As String
            Return "DataGridViewTextBoxColumn2052"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn432Name() As String
            Return "DataGridViewCheckBoxColumn432"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2053Name() As String
            Return "DataGridViewTextBoxColumn2053"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2054Name() As String
            Return "DataGridViewTextBoxColumn2054"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2055Name() As String
            Return "DataGridViewTextBoxColumn2055"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2056Name() As String
            Return "DataGridViewTextBoxColumn2056"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2057Name() As String
            Return "DataGridViewTextBoxColumn2057"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2058Name() As String
            Return "DataGridViewTextBoxColumn2058"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn433Name() As String
            Return "DataGridViewCheckBoxColumn433"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2059Name() As String
            Return "DataGridViewTextBoxColumn2059"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2060Name() As String
            Return "DataGridViewTextBoxColumn2060"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2061Name() As String
            Return "DataGridViewTextBoxColumn2061"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2062Name() As String
            Return "DataGridViewTextBoxColumn2062"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn434Name() As String
            Return "DataGridViewCheckBoxColumn434"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2063Name() As String
            Return "DataGridViewTextBoxColumn2063"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2064Name() As String
            Return "DataGridViewTextBoxColumn2064"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2065Name() As String
            Return "DataGridViewTextBoxColumn2065"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2066Name() As String
            Return "DataGridViewTextBoxColumn2066"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2067Name() As String
            Return "DataGridViewTextBoxColumn2067"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2068Name() As String
            Return "DataGridViewTextBoxColumn2068"
        End Function
        Public Shared Function DataGridViewCheckBoxColumn435Name() As String
            Return "DataGridViewCheckBoxColumn435"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2069Name() As String
            Return "DataGridViewTextBoxColumn2069"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2070Name() As String
            Return "DataGridViewTextBoxColumn2070"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2071Name() As String
            Return "DataGridViewTextBoxColumn2071"
        End Function
        Public Shared Function DataGridViewTextBoxColumn2072Name() As String
            Return "DataGridViewTextBoxColumn2072"
        End Function
    End Class
End Class
