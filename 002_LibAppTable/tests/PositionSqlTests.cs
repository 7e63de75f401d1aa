/*
 * Checks that the table, column, alias and parameter names exposed by Position combine into
 * working SQL against an in-memory SQLite database. It creates the table from those names, inserts
 * one row through named parameters, then reads it back with an aliased, filtered select.
 */
using LibApp.Table.Man;
using Microsoft.Data.Sqlite;
using Xunit;

namespace LibApp.Table.Tests
{
    public class PositionSqlTests
    {
        [Fact]
        public void NamesBuildSqlThatStoresAndReadsARow()
        {
            Position pos = new Position();
            using SqliteConnection connection = new SqliteConnection("Data Source=:memory:");
            // The in-memory database exists only while this connection stays open, so every
            // command below must use it.
            connection.Open();

            SqliteCommand create = connection.CreateCommand();
            create.CommandText = "CREATE TABLE " + pos.TableName + " (" + pos.C_PositionId + " INTEGER PRIMARY KEY, "
                + pos.C_PositionCode + " TEXT, " + pos.C_PositionName + " TEXT, " + pos.C_PositionClient + " TEXT)";
            create.ExecuteNonQuery();

            SqliteCommand insert = connection.CreateCommand();
            insert.CommandText = "INSERT INTO " + pos.TableName + " (" + pos.C_PositionId + ", " + pos.C_PositionCode + ", "
                + pos.C_PositionName + ", " + pos.C_PositionClient + ") VALUES (" + pos.P_PositionId + ", "
                + pos.P_PositionCode + ", " + pos.P_PositionName + ", " + pos.P_PositionClient + ")";
            // Each parameter name must match its placeholder in the CommandText, which is why the
            // same P_ members appear in both.
            insert.Parameters.AddWithValue(pos.P_PositionId, 7);
            insert.Parameters.AddWithValue(pos.P_PositionCode, "MGR");
            insert.Parameters.AddWithValue(pos.P_PositionName, "Manager");
            insert.Parameters.AddWithValue(pos.P_PositionClient, "C1");
            // A result of 1 means exactly one row was inserted.
            Assert.Equal(1, insert.ExecuteNonQuery());

            SqliteCommand select = connection.CreateCommand();
            // S serves both as the table alias after FROM and as the column qualifier.
            select.CommandText = "SELECT " + pos.S + "." + pos.C_PositionCode + ", " + pos.S + "." + pos.C_PositionName
                + " FROM " + pos.TableName + " " + pos.S + " WHERE " + pos.S + "." + pos.C_PositionClient + " = " + pos.P_PositionClient;
            select.Parameters.AddWithValue(pos.P_PositionClient, "C1");
            using SqliteDataReader reader = select.ExecuteReader();

            Assert.True(reader.Read());
            Assert.Equal("MGR", reader.GetString(0));
            Assert.Equal("Manager", reader.GetString(1));
            // A second false Read shows that only one row matched "C1".
            Assert.False(reader.Read());
        }
    }
}
