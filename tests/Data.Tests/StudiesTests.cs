// The ixnolix data library (033) with its typed rows (022): ds_gen_studies filled and updated through the data stand-in
// on a fresh stand-in database.
using System;
using C1.Data;
using Xunit;
using ds_gen_studies = ixnolix.DataObjects.ds_gen_studies;

namespace Data.Tests
{
    public class StudiesTests
    {
        private readonly C1SchemaDef _schemaDef;

        public StudiesTests()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new ixnolix.DataClass().Schema_studies;
        }

        [Fact]
        public void StudiesAndQuestionsSetThroughTheTypedWrappersAreReadBackAfterUpdate()
        {
            C1DataSet ds = LookupsTests.Filled(_schemaDef, "ds_gen_studies");
            ds_gen_studies.StudiesRow study = ds_gen_studies.StudiesRow.Obj(LookupsTests.NewRow(ds, "Studies"));
            study.StudyName = "Creatine";
            study.StudyActiveFlag = true;
            study.StudyStartDate = new DateTime(2021, 3, 1);
            study.PlannedSubjects = 24;
            study.SetStudyEndDateNull();
            ds_gen_studies.StudyQuestionsRow question = ds_gen_studies.StudyQuestionsRow.Obj(LookupsTests.NewRow(ds, "StudyQuestions"));
            question.StudyKey = study.StudyKey;
            question.SeqNo = 1;
            question.Answer = "yes";
            question.QuestionActiveFlag = true;
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "ds_gen_studies");
            ds_gen_studies.StudiesRow read = ds_gen_studies.StudiesRow.Obj(new C1DataRow(fresh.Tables["Studies"].Rows[0]));
            Assert.Equal("Creatine", read.StudyName);
            Assert.True(read.StudyActiveFlag);
            Assert.Equal(new DateTime(2021, 3, 1), read.StudyStartDate);
            Assert.Equal(24, read.PlannedSubjects);
            Assert.True(read.IsStudyEndDateNull());
            ds_gen_studies.StudyQuestionsRow child = Assert.Single(read.GetStudyQuestionsRows());
            Assert.Equal("yes", child.Answer);
            Assert.True(child.IsImportanceKeyNull());
            Assert.Equal(read.StudyKey, child.GetStudiesRow().StudyKey);
            Assert.Empty(read.GetStudyTestGroupsRows());
        }
    }
}
