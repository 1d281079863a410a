<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of Database)
End Class

''' <summary>Loads db/ into the database that SHOPAID_DB names, with the tests' own rows.</summary>
Public Class Database

    Public Shared ReadOnly RepositoryRoot As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))

    Public Sub New()
        Using con As New NpgsqlConnection(Environment.GetEnvironmentVariable("SHOPAID_DB"))
            con.Open()
            Dim sql = "DROP SCHEMA public CASCADE; CREATE SCHEMA public;" &
                File.ReadAllText(Path.Combine(RepositoryRoot, "db/schema.sql")) &
                File.ReadAllText(Path.Combine(RepositoryRoot, "db/procedures.sql")) & "
                INSERT INTO setup VALUES ('Acme Retail');
                INSERT INTO stores (storecode, storename, storebrandname, address1, address2, cityname, pincode, statename, gststatecode, landline, gstnumber, cin, priceprecision, qtyprecision) VALUES
                    (1, 'Central Warehouse', 'Acme', '12 Mill Road', 'Shivaji Nagar', 'Pune', '411005', 'Maharashtra', '27', '020-2555', '27AAACA1234A1Z5', 'U52100MH2001PTC1', 2, 0),
                    (2, 'Kochi Outlet', NULL, 'MG Road', NULL, 'Kochi', '682016', 'Kerala', '32', NULL, '32AAACA1234A1Z9', NULL, 2, 0),
                    (3, 'Thane Depot', 'Acme', 'Station Road', NULL, 'Thane', NULL, 'Maharashtra', NULL, NULL, NULL, NULL, 2, 0);
                INSERT INTO storeparams VALUES (1, 'TOutFooterMsg', 'Thank you');
                INSERT INTO transferout VALUES
                    (1, 'TO', 125, 2, '2026-12-01 10:30', 1, 0, 'Handle with care'),
                    (1, 'TO', 126, 2, '2026-12-02 09:15', 1, 1, NULL),
                    (2, 'KT', 7, 3, '2026-12-03 17:45', 1, 0, NULL);
                INSERT INTO transferoutlines (fromstorecode, series, number, sno, productname, quantity, quantitypb, unitmrp, taxdescription, taxamount, cgstamount, sgstamount) VALUES
                    (1, 'TO', 125, 1, 'Cola 500ml', 2, 1, 50000, 'GST 18%', 15254.24, 7627.12, 7627.12),
                    (1, 'TO', 125, 2, 'Soda 300ml', 1, 1, 23456.78, 'GST 18%', 3578.15, 1789.08, 1789.07),
                    (1, 'TO', 126, 1, 'Cola 500ml', 6, 1, 40, 'GST 18%', 36.61, 18.31, 18.30),
                    (2, 'KT', 7, 1, 'Water 1l', 12, 1, 20, 'GST 12%', 25.71, 12.86, 12.85);"
            Using cmd As New NpgsqlCommand(sql, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

End Class
