// The lanlanex data library (007) with its typed rows (008): an exercise and a muscle it works, written and read back through
// the ds_exercises wrappers on a fresh stand-in database.
using C1.Data;
using Xunit;
using lanlanex.DataObjects.ds_exercises;

namespace Data.Tests
{
    public class ExercisesTests
    {
        private readonly C1SchemaDef _schemaDef;

        public ExercisesTests()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new lanlanex.DataClass().Schema_exercises;
        }

        [Fact]
        public void AnExerciseAndAMuscleSetThroughTheTypedWrappersAreReadBackAfterUpdate()
        {
            C1DataSet ds = LookupsTests.Filled(_schemaDef, "ds_exercises");
            ExercisesRow exercise = ExercisesRow.Obj(LookupsTests.NewRow(ds, "Exercises"));
            exercise.ExerciseDesc = "Squat";
            exercise.ExerciseActiveFlag = true;
            exercise.UnilateralFlag = false;
            exercise.MovementTypeKey = 2;
            exercise.SetExerciseHowToNull();
            ExerciseMusclesRow muscle = ExerciseMusclesRow.Obj(LookupsTests.NewRow(ds, "ExerciseMuscles"));
            muscle.ExerciseKey = exercise.ExerciseKey;
            muscle.MuscleKey = 7;
            muscle.Notes = "quadriceps";
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "ds_exercises");
            ExercisesRow read = ExercisesRow.Obj(new C1DataRow(fresh.Tables["Exercises"].Rows[0]));
            Assert.Equal("Squat", read.ExerciseDesc);
            Assert.True(read.ExerciseActiveFlag);
            Assert.False(read.UnilateralFlag);
            Assert.Equal(2, read.MovementTypeKey);
            Assert.True(read.IsExerciseHowToNull());
            ExerciseMusclesRow child = Assert.Single(read.GetExerciseMusclesRows());
            Assert.Equal(7, child.MuscleKey);
            Assert.Equal("quadriceps", child.Notes);
            Assert.True(child.IsExerciseMuscleActiveFlagNull());
            Assert.Equal(read.ExerciseKey, child.GetExercisesRow().ExerciseKey);
            Assert.Empty(read.GetExerciseImagesRows());
        }
    }
}
