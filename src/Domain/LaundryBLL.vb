Imports System.Configuration
Imports Npgsql

Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' Laundry data: the item master and each vendor's issues and returns, read from the
    ''' database named by the "Laundry" connection string.
    ''' </summary>
    Public Class LaundryBLL

        ''' <summary>
        ''' One row per day and item that the vendor had movements on, from fromDate to toDate
        ''' inclusive: Date (dd/MM/yyyy), item_code, itemName and that day's Issued and Return.
        ''' </summary>
        Public Function GetVenderStock(ByVal vendorCode As String, ByVal fromDate As Date, ByVal toDate As Date) As DataTable
            Return GetData("SELECT to_char(m.movement_date, 'DD/MM/YYYY') AS ""Date"", m.item_code, i.item_name AS ""itemName"", " &
                           "SUM(CASE WHEN m.movement_type = 'I' THEN m.quantity ELSE 0 END) AS ""Issued"", " &
                           "SUM(CASE WHEN m.movement_type = 'R' THEN m.quantity ELSE 0 END) AS ""Return"" " &
                           "FROM laundry_vendor_movement m JOIN laundry_item i ON i.item_code = m.item_code " &
                           "WHERE m.vendor_code = @vendorCode AND m.movement_date BETWEEN @fromDate AND @toDate " &
                           "GROUP BY m.movement_date, m.item_code, i.item_name ORDER BY m.movement_date, i.item_name",
                           New NpgsqlParameter("vendorCode", vendorCode),
                           New NpgsqlParameter("fromDate", NpgsqlTypes.NpgsqlDbType.Date) With {.Value = fromDate.Date},
                           New NpgsqlParameter("toDate", NpgsqlTypes.NpgsqlDbType.Date) With {.Value = toDate.Date})
        End Function

        ''' <summary>
        ''' One row per item moved with the vendor before asOn: SlNo, ItemName, item_code, Issued,
        ''' Return and Balance (issued less returned).
        ''' </summary>
        Public Function GetVenderOpenStock(ByVal vendorCode As String, ByVal asOn As Date) As DataTable
            Return GetData("SELECT ROW_NUMBER() OVER (ORDER BY s.item_name) AS ""SlNo"", s.item_name AS ""ItemName"", s.item_code, " &
                           "s.issued AS ""Issued"", s.returned AS ""Return"", s.issued - s.returned AS ""Balance"" FROM " &
                           "(SELECT m.item_code, i.item_name, " &
                           "SUM(CASE WHEN m.movement_type = 'I' THEN m.quantity ELSE 0 END) AS issued, " &
                           "SUM(CASE WHEN m.movement_type = 'R' THEN m.quantity ELSE 0 END) AS returned " &
                           "FROM laundry_vendor_movement m JOIN laundry_item i ON i.item_code = m.item_code " &
                           "WHERE m.vendor_code = @vendorCode AND m.movement_date < @asOn " &
                           "GROUP BY m.item_code, i.item_name) s ORDER BY s.item_name",
                           New NpgsqlParameter("vendorCode", vendorCode),
                           New NpgsqlParameter("asOn", NpgsqlTypes.NpgsqlDbType.Date) With {.Value = asOn.Date})
        End Function

        ''' <summary>
        ''' The laundry item master, ITEMCODE and ITEMNAME. Each argument filters; an empty one
        ''' filters nothing.
        ''' </summary>
        Public Function loadItemData(ByVal itemCode As String, ByVal itemName As String, ByVal itemGroup As String, ByVal status As String) As DataTable
            Return GetData("SELECT item_code AS ""ITEMCODE"", item_name AS ""ITEMNAME"" FROM laundry_item " &
                           "WHERE (@itemCode = '' OR item_code = @itemCode) AND (@itemName = '' OR item_name ILIKE '%' || @itemName || '%') " &
                           "AND (@itemGroup = '' OR item_group = @itemGroup) AND (@status = '' OR status = @status) ORDER BY item_name",
                           New NpgsqlParameter("itemCode", itemCode), New NpgsqlParameter("itemName", itemName),
                           New NpgsqlParameter("itemGroup", itemGroup), New NpgsqlParameter("status", status))
        End Function

        ''' <summary>The laundry vendors, VENDORCODE and VENDORNAME, by name.</summary>
        Public Function GetVenderList() As DataTable
            Return GetData("SELECT vendor_code AS ""VENDORCODE"", vendor_name AS ""VENDORNAME"" FROM laundry_vendor ORDER BY vendor_name")
        End Function

        Private Function GetData(ByVal strSql As String, ByVal ParamArray arrParameters() As NpgsqlParameter) As DataTable
            Dim dtData As New DataTable
            Using objConnection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Laundry").ConnectionString)
                objConnection.Open()
                Using objCommand As New NpgsqlCommand(strSql, objConnection)
                    objCommand.Parameters.AddRange(arrParameters)
                    Using objReader As NpgsqlDataReader = objCommand.ExecuteReader()
                        dtData.Load(objReader)
                    End Using
                End Using
            End Using
            Return dtData
        End Function

    End Class

    ''' <summary>Patient data; the register page only creates it.</summary>
    Public Class PatientBLL
    End Class

    ''' <summary>Patient assessment data; the register page only creates it.</summary>
    Public Class PAssessmentBLL
    End Class

End Namespace
