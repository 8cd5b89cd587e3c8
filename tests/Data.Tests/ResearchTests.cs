// The caltero research library (020) with its typed rows (021): ds_research_WO_recup, whose rowsets are views over other
// libraries' tables, filled from rows written into those tables on a fresh stand-in database.
using System;
using System.Data.Common;
using C1.Data;
using Xunit;
using ds_research_WO_recup = caltero.DataObjects.ds_research_WO_recup;

namespace Data.Tests
{
    public class ResearchTests
    {
        private readonly string _file;

        public ResearchTests()
        {
            _file = StandInDatabase.StandInDatabase.Create();
        }

        [Fact]
        public void AnAthletesRecuperationEventsAreReadThroughTheResearchViews()
        {
            using (DbConnection connection = DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection())
            {
                connection.ConnectionString = "Data Source=" + _file;
                connection.Open();
                Insert(connection, "INSERT INTO Athletes (AthleteKey, AthleteName) VALUES (@p0, @p1)", 7, "Ann");
                Insert(connection, "INSERT INTO TestGroupSubjects (TestGroupSubjectKey, AthleteKey) VALUES (@p0, @p1)", 3, 7);
                Insert(connection, "INSERT INTO RecupEvents (RecupEventKey, TestGroupSubjectKey, EventDate) VALUES (@p0, @p1, @p2)", 5, 3, new DateTime(2023, 4, 2));
                Insert(connection, "INSERT INTO RecupTypeScores (RecupTypeScoreKey, ScoreKey) VALUES (@p0, @p1), (@p2, @p3)", 1, 2, 2, 5);
                Insert(connection, "INSERT INTO RecupEventScores (RecupEventScoreKey, RecupEventKey, RecupTypeScoreKey) VALUES (@p0, @p1, @p2), (@p3, @p1, @p4)", 1, 5, 1, 2, 2);
            }

            C1DataSet ds = LookupsTests.Filled(new caltero.dc_research().Schema_Research, "ds_research_WO_recup");
            ds_research_WO_recup.Research_Ath_infoRow athlete = ds_research_WO_recup.Research_Ath_infoRow.Obj(new C1DataRow(ds.Tables["Research_Ath_info"].Rows[0]));
            Assert.Equal("Ann", athlete.AthleteName);
            ds_research_WO_recup.Research_data_recupRow recup = Assert.Single(athlete.GetResearch_data_recupRows());
            Assert.Equal(5, recup.RecupEventKey);
            Assert.Equal(new DateTime(2023, 4, 2), recup.Date_From);
            Assert.Equal(3.5, recup.Avg_score);
            Assert.Equal(7, recup.GetResearch_Ath_infoRow().AthleteKey);
            Assert.Empty(athlete.GetResearch_data_workoutpowerRows());
        }

        private static void Insert(DbConnection connection, string sql, params object[] values)
        {
            using (DbCommand command = connection.CreateCommand())
            {
                command.CommandText = sql;
                for (int i = 0; i < values.Length; i++)
                {
                    DbParameter parameter = command.CreateParameter();
                    parameter.ParameterName = "@p" + i;
                    parameter.Value = values[i];
                    command.Parameters.Add(parameter);
                }
                command.ExecuteNonQuery();
            }
        }
    }
}
