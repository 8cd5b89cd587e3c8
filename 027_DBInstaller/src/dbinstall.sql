-- Tables and views of the Tallarex database (stand-in: SQLite runs it as well).
CREATE TABLE Claims (
  ClaimKey int PRIMARY KEY,
  ClaimDesc nvarchar(255),
  ClaimActiveFlag bit,
  ClaimTypeKey int
)
GO
CREATE TABLE Containers (
  ContainerKey int PRIMARY KEY,
  ContainerDesc nvarchar(255),
  ActiveFlag bit,
  DefaultFlag bit
)
GO
CREATE TABLE Countries (
  CountryKey int PRIMARY KEY,
  ActiveFlag bit,
  CountryDesc nvarchar(255),
  CuisineDesc nvarchar(255),
  OtherFlag bit,
  DisplaySeq int,
  DefaultFlag bit,
  CountryCode nvarchar(255)
)
GO
CREATE TABLE UOMConversions (
  UOMConversionKey int PRIMARY KEY,
  UOMBaseKey int,
  UOMTargetKey int,
  ConversionFactor real,
  UOMConversionDesc nvarchar(255),
  ActiveFlag bit
)
GO
CREATE TABLE UOMmetrics (
  UOMmetricKey int PRIMARY KEY,
  ActiveFlag bit,
  UOMKey int,
  UOMClassKey int
)
GO
CREATE TABLE ActivityTypes (
  ActivityTypeKey int PRIMARY KEY,
  ActivityTypeDesc nvarchar(255),
  ActiveFlag bit
)
GO
CREATE TABLE Elements (
  ElementKey int PRIMARY KEY,
  ElementDesc nvarchar(200),
  ActiveFlag bit
)
GO
CREATE TABLE Facts (
  FactKey int PRIMARY KEY,
  FactDesc nvarchar(255),
  FactActiveFlag bit,
  FactTypeKey int,
  DisplaySeq int,
  FactUOMKey int,
  DailyMaxValue real,
  SupplementFlag bit,
  IngredientFlag bit
)
GO
CREATE TABLE Manufacturers (
  ManufacturerKey int PRIMARY KEY,
  ManufacturerDesc nvarchar(255),
  ManufacturerActiveFlag bit
)
GO
CREATE TABLE QuestionAnswers (
  QuestionAnswerKey int PRIMARY KEY,
  QuestionKey int,
  Answer nvarchar(255),
  ScoreKey int,
  ActiveFlag bit,
  SeqNbr int
)
GO
CREATE TABLE Questions (
  QuestionKey int PRIMARY KEY,
  QuestionDesc nvarchar(255),
  QuestionActiveFlag bit,
  QuestionGroupKey int
)
GO
CREATE TABLE Resources (
  ResourceKey int PRIMARY KEY,
  ResourceDesc nvarchar(255),
  ActiveFlag bit,
  ResourceTypeKey int
)
GO
CREATE TABLE States (
  StateKey int PRIMARY KEY,
  StateDesc nvarchar(255),
  ActiveFlag bit,
  Seq int,
  StateCode nvarchar(255),
  CountryKey int
)
GO
CREATE TABLE UOM (
  UOMKey int PRIMARY KEY,
  UOMDesc nvarchar(20),
  UOMActiveFlag bit,
  UOMTypeKey int,
  SeqNo int,
  BaseFlag bit,
  Factor real,
  ServingFlag bit,
  WorkoutWeightFlag bit,
  MilligramFlag bit,
  DoseFlag bit,
  FactFlag bit,
  OzFlag bit,
  PortionFlag bit,
  CentimeterFlag bit,
  InchFlag bit,
  IUFlag bit
)
GO
CREATE TABLE AthleteActivityPlans (
  AthleteActivityPlanKey int PRIMARY KEY,
  AthleteKey int,
  ActivityPlanKey int,
  ActiveFlag bit
)
GO
CREATE TABLE AthleteAllergies (
  AthleteAllergyKey int PRIMARY KEY,
  AthleteKey int,
  ElementKey int,
  SeverityKey int,
  Notes ntext
)
GO
CREATE TABLE AthleteConditionPlans (
  AthleteConditionPlanKey int PRIMARY KEY,
  AthleteKey int,
  ConditionPlanKey int,
  ActiveFlag bit,
  Notes ntext
)
GO
CREATE TABLE AthleteDietReadingTypes (
  AthleteDietReadingTypeKey int PRIMARY KEY,
  ReadingTypeUOMKey int,
  AthleteDietStageKey int,
  DietStageDate datetime,
  DietStageReading real,
  DietReadingTimingKey int,
  ActiveFlag bit
)
GO
CREATE TABLE AthleteDietStages (
  AthleteDietStageKey int PRIMARY KEY,
  AthleteKey int,
  DietStageKey int,
  StartDate datetime,
  EndDate datetime,
  ActiveFlag bit,
  Notes ntext
)
GO
CREATE TABLE AthleteImages (
  AthleteImageKey int PRIMARY KEY,
  AthleteKey int,
  Image image,
  ImageDate datetime,
  ImageName nvarchar(255),
  Notes ntext
)
GO
CREATE TABLE AthleteMealPlans (
  AthleteMealPlanKey int PRIMARY KEY,
  AthleteKey int,
  MealPlanKey int,
  ActiveFlag bit,
  Notes ntext
)
GO
CREATE TABLE AthleteReadingPlans (
  AthleteReadingPlanKey int PRIMARY KEY,
  ReadingPlanKey int,
  AthleteKey int,
  ActiveFlag bit,
  Notes ntext
)
GO
CREATE TABLE AthleteSportPlans (
  AthleteSportPlanKey int PRIMARY KEY,
  AthleteKey int,
  SportPlanKey int,
  ActiveFlag bit
)
GO
CREATE TABLE AthleteSupplementPlans (
  AthleteSupplementPlanKey int PRIMARY KEY,
  AthleteKey int,
  SupplementPlanKey int,
  ActiveFlag bit,
  Notes ntext
)
GO
CREATE TABLE Athletes (
  AthleteKey int PRIMARY KEY,
  AthleteName nvarchar(200),
  AthleteActiveFlag bit,
  SexKey int,
  BodyTypeKey int,
  DOB datetime,
  UOMClassKey int,
  BodyTypeEKey int,
  UserKey int,
  DefaultFlag bit,
  BloodTypeKey int
)
GO
CREATE TABLE ExerciseWorkDistance (
  WorkDistanceKey int PRIMARY KEY,
  AthleteKey int,
  EquipmentExerciseKey int,
  Distance real
)
GO
CREATE TABLE AthleteJournal (
  AthleteJournalKey int PRIMARY KEY,
  JournalTitle nvarchar(255),
  AthleteKey int,
  JournalNotes ntext,
  JournalDate datetime
)
GO
CREATE TABLE TestGroupSubjects (
  TestGroupSubjectKey int PRIMARY KEY,
  ActiveFlag bit,
  StudyTestGroupKey int,
  AthleteKey int,
  StartDate datetime,
  StudyKey int
)
GO
CREATE TABLE UOMClasses (
  UOMClassKey int PRIMARY KEY,
  UOMClassDesc nvarchar(255),
  UOMClassActiveFlag bit,
  MetricFlag bit,
  USFlag bit,
  NotApplicflag bit
)
GO
CREATE TABLE DietComposition (
  DietCompositionKey int PRIMARY KEY,
  ActiveFlag bit,
  QualifierKey int,
  DietStageKey int,
  FactKey int,
  FactAmount real
)
GO
CREATE TABLE DietStages (
  DietStageKey int PRIMARY KEY,
  DietKey int,
  ActiveFlag bit,
  StageNo int,
  StageDesc nvarchar(255),
  Notes ntext
)
GO
CREATE TABLE DietTypes (
  DietTypeKey int PRIMARY KEY,
  DietTypeDesc nvarchar(255),
  DietTypeActiveFlag bit,
  HighProteinFlag bit,
  VegetarianFlag bit,
  LowFatFlag bit,
  LowCholFlag bit,
  NoneFlag bit
)
GO
CREATE TABLE Diets (
  DietKey int PRIMARY KEY,
  DietDesc nvarchar(200),
  DietActiveFlag bit,
  DietExpl ntext,
  DietTypeKey int,
  DefaultFlag bit
)
GO
CREATE TABLE ActivityEventActivities (
  ActivityEventActivityKey int PRIMARY KEY,
  ActivityEventKey int,
  ActivityPlanActivityKey int,
  Notes ntext,
  DoneFlag bit
)
GO
CREATE TABLE ActivityEventDuration (
  ActivityEventDurationKey int PRIMARY KEY,
  ActivityEventActivityKey int,
  Duration real,
  ActivityTime datetime,
  Notes ntext,
  ActivityPlanEnergyKey int
)
GO
CREATE TABLE ActivityEvents (
  ActivityEventKey int PRIMARY KEY,
  EventDate datetime,
  TestGroupSubjectKey int,
  EventTime datetime,
  ActivityPlanTimingKey int,
  EventStatusKey int
)
GO
CREATE TABLE ActivityPlanActivities (
  ActivityPlanActivitykey int PRIMARY KEY,
  ActivityPlanTimingKey int,
  ActiveFlag bit,
  ActivityKey int,
  Notes ntext,
  PlannedDuration int
)
GO
CREATE TABLE ActivityPlanEnergy (
  ActivityPlanEnergyKey int PRIMARY KEY,
  ActivityPlanActivityKey int,
  ActivityEnergyKey int,
  Notes ntext,
  DefaultFlag bit
)
GO
CREATE TABLE ActivityPlanTiming (
  ActivityPlanTimingKey int PRIMARY KEY,
  ActivityPlanKey int,
  DayNbr int,
  ActiveFlag bit,
  Notes ntext,
  TotalTime int,
  WeekPatternKey int
)
GO
CREATE TABLE ActivityPlans (
  ActivityPlanKey int PRIMARY KEY,
  ActivityPlanTitle nvarchar(30),
  ActiveFlag bit,
  Notes ntext,
  WeekFrequencyKey int
)
GO
CREATE TABLE EquipmentExcercises (
  EquipmentExcerciseKey int PRIMARY KEY,
  EquipmenKey int,
  ExcerciseKey int
)
GO
CREATE TABLE Equipment (
  EquipmentKey int PRIMARY KEY,
  EquipmentDesc nvarchar(255),
  EquipmentActiveFlag bit,
  WorkFactor real
)
GO
CREATE TABLE ExerciseImages (
  ExerciseImageKey int PRIMARY KEY,
  ImageName nvarchar(255),
  ExerciseImage image,
  Notes ntext,
  ExerciseKey int
)
GO
CREATE TABLE ExerciseMuscles (
  ExerciseMuscleKey int PRIMARY KEY,
  ExerciseKey int,
  MuscleKey int,
  ExerciseMuscleActiveFlag bit,
  Notes ntext
)
GO
CREATE TABLE Exercises (
  ExerciseKey int PRIMARY KEY,
  ExerciseDesc nvarchar(255),
  ExerciseActiveFlag bit,
  MaxReadingFlag bit,
  MuscleGroupKey int,
  UOMtypeKey int,
  UnilateralFlag bit,
  MovementTypeKey int,
  ExerciseHowTo ntext
)
GO
CREATE TABLE MovementTypes (
  MovementTypeKey int PRIMARY KEY,
  ActiveFlag bit,
  MovementTypeDesc nvarchar(255)
)
GO
CREATE TABLE UOMTypes (
  UOMTypeKey int PRIMARY KEY,
  UOMTypeDesc nvarchar(255),
  UOMTypeActiveFlag bit,
  ExerciseFlag bit
)
GO
CREATE TABLE WorkoutClasses (
  WorkoutClassKey int PRIMARY KEY,
  WorkoutClassDesc nvarchar(255),
  WorkoutClassActiveFlag bit,
  SportsFlag bit,
  TrainingFlag bit,
  LeisureFlag bit,
  DayToDayFlag bit,
  SeqNo int
)
GO
CREATE TABLE Activities (
  ActivityKey int PRIMARY KEY,
  ActivityDesc nvarchar(255),
  ActiveFlag bit,
  ActivityTypeKey int
)
GO
CREATE TABLE ActivityDuration (
  ActivityDurationKey int PRIMARY KEY,
  ActivityEventKey int,
  AthleteActivityKey int,
  VigorKey int,
  Duration int,
  DurationUOMkey int
)
GO
CREATE TABLE ActivityEnergy (
  ActivityEnergyKey int PRIMARY KEY,
  ActiveFlag bit,
  Activitykey int,
  VigorKey int,
  Notes ntext
)
GO
CREATE TABLE ConditionEventScore (
  ConditionEventScoreKey int PRIMARY KEY,
  ConditionEventTimingKey int,
  TakenFlag bit,
  ConditionPlanTestKey int,
  ReadingNotes ntext,
  ActualTestScore real,
  ActualRest int
)
GO
CREATE TABLE ConditionEventTiming (
  ConditionEventTimingKey int PRIMARY KEY,
  ConditionPlanTimingKey int,
  ConditionEventKey int,
  ConditionTime datetime,
  ActiveFlag bit,
  Notes ntext
)
GO
CREATE TABLE ConditionEvents (
  ConditionEventKey int PRIMARY KEY,
  ConditionPlanDayKey int,
  TestGroupSubjectKey int,
  EventDate datetime,
  EventstatusKey int,
  EventTime datetime,
  Notes ntext
)
GO
CREATE TABLE ConditionPlanDays (
  ConditionPlanDayKey int PRIMARY KEY,
  ConditionPlanKey int,
  DayNbr int,
  ActiveFlag bit,
  Notes ntext,
  WeekPatternKey int
)
GO
CREATE TABLE ConditionPlanTests (
  ConditionPlanTestKey int PRIMARY KEY,
  ConditionPlanTimingKey int,
  ActiveFlag bit,
  Notes ntext,
  SeqNbr int,
  FitTestKey int,
  Rest int
)
GO
CREATE TABLE ConditionPlanTiming (
  ConditionPlanTimingKey int PRIMARY KEY,
  ConditionPlanDayKey int,
  ConditionTimingKey int,
  ActiveFlag bit,
  Notes ntext
)
GO
CREATE TABLE ConditionPlans (
  ConditionPlanKey int PRIMARY KEY,
  ConditionPlanName nvarchar(250),
  Notes ntext,
  ActiveFlag bit,
  UOMClassKey int,
  WeekFrequencyKey int
)
GO
CREATE TABLE ConditionTiming (
  ConditionTimingKey int PRIMARY KEY,
  ConditionTimingDesc nvarchar(255),
  ActiveFlag bit,
  MorningFlag bit,
  AfternoonFlag bit,
  EveningFlag bit
)
GO
CREATE TABLE Conditions (
  ConditionKey int PRIMARY KEY,
  ConditionDesc nvarchar(255),
  ConditionActiveFlag bit,
  SeqNo int,
  DefaultFlag bit,
  ConditionLevel int
)
GO
CREATE TABLE FitTestAge (
  FitTestAgeKey int PRIMARY KEY,
  FitTestGenderKey int,
  AgeRangeKey int,
  ActiveFlag bit,
  AgeRangeToKey int
)
GO
CREATE TABLE FitTestCondition (
  FitTestConditionKey int PRIMARY KEY,
  ActiveFlag bit,
  ConditionKey int,
  Notes ntext,
  MinRangeValue real,
  MaxRangeValue real,
  FitTestAgeKey int
)
GO
CREATE TABLE FitTestConduct (
  FitTestConductKey int PRIMARY KEY,
  FitTestKey int,
  FitTestConductDesc nvarchar(255),
  ActiveFlag bit,
  SeqNbr int
)
GO
CREATE TABLE FitTestGender (
  FitTestGenderKey int PRIMARY KEY,
  FitTestUOMMeticKey int,
  SexKey int,
  ActiveFlag bit
)
GO
CREATE TABLE FitTestImages (
  FitTestImageKey int PRIMARY KEY,
  FitTestKey int,
  ObjectImage image,
  ObjectName nvarchar(255),
  ObjectDesc nvarchar(255)
)
GO
CREATE TABLE FitTestResources (
  FitTestResourceKey int PRIMARY KEY,
  FitTestKey int,
  ResourceKey int,
  ActiveFlag bit,
  Notes ntext,
  Quantity real
)
GO
CREATE TABLE FitTests (
  FitTestKey int PRIMARY KEY,
  FitTestDesc nvarchar(255),
  ActiveFlag bit,
  Objective ntext,
  Analysis ntext,
  Circuits int,
  Rest int,
  FitnessTypeKey int
)
GO
CREATE TABLE FitTestUOMmetrics (
  FitTestUOMmetricKey int PRIMARY KEY,
  UOMmetricKey int,
  FitTestKey int,
  ActiveFlag bit
)
GO
CREATE TABLE RecupEvents (
  RecupEventKey int PRIMARY KEY,
  TestGroupSubjectKey int,
  ActiveFlag bit,
  EventDate datetime,
  Notes ntext,
  EventTime datetime,
  EventStatus int
)
GO
CREATE TABLE RecupEventScores (
  RecupEventScoreKey int PRIMARY KEY,
  RecupEventTypeKey int,
  RecupTypeScoreKey int,
  Notes ntext,
  RecupEventKey int
)
GO
CREATE TABLE RecupEventTypes (
  RecupEventTypeKey int PRIMARY KEY,
  RecupTypeKey int,
  RecupEventKey int,
  Notes ntext
)
GO
CREATE TABLE RecupType (
  RecupTypeKey int PRIMARY KEY,
  RecupTypeDesc nvarchar(255),
  ActiveFlag bit
)
GO
CREATE TABLE RecupTypeScores (
  RecupTypeScoreKey int PRIMARY KEY,
  RecupTypeKey int,
  ScoreKey int,
  ActiveFlag bit,
  RecupTypeScoreDesc nvarchar(255),
  DefaultFlag bit
)
GO
CREATE TABLE MealPlanTiming (
  MealPlanTimingKey int PRIMARY KEY,
  MealPlanDayKey int,
  ActiveFlag bit,
  MealTimingKey int
)
GO
CREATE TABLE MealEventTiming (
  MealEventTimingKey int PRIMARY KEY,
  MealEventKey int,
  MealPlanTimingKey int,
  HungerBeforeKey int,
  HungerAfterKey int,
  Notes ntext
)
GO
CREATE TABLE MealEvents (
  MealEventKey int PRIMARY KEY,
  EventDate datetime,
  EventTime datetime,
  MealPlanDayKey int,
  TestGroupSubjectKey int,
  EventStatusKey int,
  Notes ntext
)
GO
CREATE TABLE MealIntake (
  MealIntakeKey int PRIMARY KEY,
  MealPlanRecipeKey int,
  ConsumedFlag bit,
  Portions real,
  MealEventTimingkey int
)
GO
CREATE TABLE MealPlanDays (
  MealPlanDayKey int PRIMARY KEY,
  MealPlanKey int,
  ActiveFlag bit,
  DayNumber int,
  Notes ntext,
  WeekPatternKey int
)
GO
CREATE TABLE MealPlanRecipes (
  MealPlanRecipeKey int PRIMARY KEY,
  ActiveFlag bit,
  MealPlanTimingKey int,
  RecipeKey int,
  Notes ntext,
  Servings real
)
GO
CREATE TABLE MealPlans (
  MealPlanKey int PRIMARY KEY,
  MealPlanActiveFlag bit,
  MealPlanName nvarchar(255),
  MealPlanDesc nvarchar(255),
  WeekFrequencyKey int
)
GO
CREATE TABLE NutrientTypes (
  NutritionTypeKey int PRIMARY KEY,
  ActiveFlag bit,
  NutrientTypeDesc nvarchar(255),
  NutrientGroupKey int,
  BreadFlag bit,
  RedMeatFlag bit,
  MixedFlag bit,
  CheeseFlag bit,
  SaturFatsFlag bit,
  SweetsFlag bit,
  FruitFlag bit,
  VeggieFlag bit,
  CerialFlag bit,
  PastaFlag bit,
  WhiteMeatFlag bit,
  FishFlag bit,
  ShellFishFlag bit,
  NutsFlag bit,
  BeansFlag bit,
  OilFlag bit,
  TofuFlag bit,
  MilkFlag bit,
  EggsFlag bit,
  SodaFlag bit,
  BeerFlag bit,
  WineFlag bit,
  HotDrinksFlag bit,
  AlcoholFlag bit
)
GO
CREATE TABLE FoodElements (
  FoodElementKey int PRIMARY KEY,
  ActiveFlag bit,
  Percentage real,
  Notes ntext,
  FoodKey int,
  ElementKey int
)
GO
CREATE TABLE FoodImages (
  FoodImageKey int PRIMARY KEY,
  FoodImage image,
  FoodImageName nvarchar(255),
  Notes ntext,
  IngredientKey int
)
GO
CREATE TABLE IngredientCookMethods (
  IngredientCookMethodKey int PRIMARY KEY,
  IngredientKey int,
  CookMethodKey int,
  Notes ntext,
  SizeGrams real,
  TempID int,
  SizeUOMKey int,
  FoodProcessingKey int,
  Size real,
  PackageUOMFlag bit,
  ActiveFlag bit
)
GO
CREATE TABLE IngredientFacts (
  IngredientFactKey int PRIMARY KEY,
  FactAmount real,
  FactKey int,
  NutrientFactNotes ntext,
  IngredientCookMethodKey int
)
GO
CREATE TABLE Ingredients (
  IngredientKey int PRIMARY KEY,
  ActiveFlag bit,
  NutrientKey int,
  ConserveMethodKey int,
  Notes ntext,
  ManufacturerKey int,
  FoodItemTypeKey int,
  IngredientName nvarchar(255),
  TempID int
)
GO
CREATE TABLE NutrientBloodTypes (
  NutrientBloodTypeKey int PRIMARY KEY,
  NutrientKey int,
  ComplianceKey int,
  BloodTypeKey int
)
GO
CREATE TABLE NutrientGroups (
  NutritientGroupKey int PRIMARY KEY,
  NutritientGroupDesc nvarchar(255),
  ActiveFlag bit,
  CarbohydrateFlag bit,
  FatFlag bit,
  ProteinFlag bit,
  SugarFlag bit,
  MixedFlag bit,
  DrinksFlag bit
)
GO
CREATE TABLE Nutrients (
  NutrientKey int PRIMARY KEY,
  NutrientDesc nvarchar(255),
  ActiveFlag bit,
  NutrientTypeKey int,
  NutrientCode nvarchar(255)
)
GO
CREATE TABLE ShoppingEventItems (
  ShoppingEventItemKey int PRIMARY KEY,
  ShoppingEventKey int,
  UnitPrice decimal(19,4),
  SellByDate datetime,
  BoughtQty real,
  StorageLocationKey int,
  Notes ntext,
  ShoppingListVendorKey int
)
GO
CREATE TABLE ShoppingEvents (
  ShoppingEventKey int PRIMARY KEY,
  VendorShopKey int,
  ShoppingListKey int,
  AthleteKey int,
  ShoppingNotes ntext,
  ShoppingDate datetime,
  EventStatus int,
  ShoppingDuration real
)
GO
CREATE TABLE ShoppingItems (
  ShoppingItemKey int PRIMARY KEY,
  IngredientKey int,
  SupplementKey int,
  ActiveFlag bit,
  DfltStorageLocationKey int,
  ContainerKey int,
  ContainerServings real,
  Notes ntext,
  ShoppingItemName nvarchar(255),
  BarCode nvarchar(255)
)
GO
CREATE TABLE ShoppingListItems (
  ShoppingListItemKey int PRIMARY KEY,
  ShoppingListKey int,
  ShoppingItemKey int,
  NeededQty real,
  Notes ntext
)
GO
CREATE TABLE ShoppingListVendors (
  ShoppingListVendorKey int PRIMARY KEY,
  ShoppingListItemKey int,
  VendorShopKey int,
  ShopQty real
)
GO
CREATE TABLE ShoppingLists (
  ShoppingListKey int PRIMARY KEY,
  ListDate datetime,
  ListName nvarchar(255),
  ActiveFlag bit
)
GO
CREATE TABLE StorageLocations (
  StorageLocationKey int PRIMARY KEY,
  StorageLocationDesc nvarchar(255),
  ActiveFlag bit,
  DefaultFlag bit
)
GO
CREATE TABLE VendorShopCommunication (
  VendorShopCommunicationKey int PRIMARY KEY,
  CommunicationTypeKey int,
  VendorShopKey int,
  Communication nvarchar(255),
  ActiveFlag bit
)
GO
CREATE TABLE VendorShops (
  VendorShopKey int PRIMARY KEY,
  VendorKey int,
  VendorShopName nvarchar(255),
  ActiveFlag bit,
  Address1 nvarchar(255),
  Address2 nvarchar(255),
  Postal nvarchar(255),
  City nvarchar(255),
  StateKey int
)
GO
CREATE TABLE Vendors (
  VendorKey int PRIMARY KEY,
  VendorName nvarchar(255),
  ActiveFlag bit,
  CountryKey int
)
GO
CREATE TABLE ReadingPlanTiming (
  ReadingPlanTimingKey int PRIMARY KEY,
  ReadingPlanDayKey int,
  ReadingTimingKey int,
  ActiveFlag bit,
  Notes ntext
)
GO
CREATE TABLE ReadingPlanTypes (
  ReadingPlanTypeKey int PRIMARY KEY,
  ReadingPlanTimingKey int,
  ReadingTypeUOMKey int,
  ActiveFlag bit,
  Notes ntext
)
GO
CREATE TABLE ReadingTypeUOM (
  ReadingTypeUOMKey int PRIMARY KEY,
  ReadingTypeKey int,
  ActiveFlag bit,
  UOMMetricKey int,
  ReadingMaxValue real,
  ReadingUpperLimit real,
  ReadingLowerLimit real,
  ReadingMinValue real
)
GO
CREATE TABLE ReadingTypes (
  ReadingTypeKey int PRIMARY KEY,
  ReadingTypeDesc nvarchar(50),
  ReadingTypeActiveFlag bit,
  ReadingClassKey int
)
GO
CREATE TABLE ReadingClasses (
  ReadingClassKey int PRIMARY KEY,
  ReadingClassDesc nvarchar(255),
  ReadingClassActiveFlag bit,
  MeasurementsFlag bit,
  VitalSignsFlag bit,
  BloodAnalysisFlag bit,
  SkinfoldFlag bit
)
GO
CREATE TABLE ReadingEvents (
  ReadingEventKey int PRIMARY KEY,
  TestGroupSubjectKey int,
  GoalFlag bit,
  ReadingEventDate datetime,
  ReadingEventTime datetime,
  EventStatusKey int,
  Notes ntext,
  ReadingPlanDayKey int
)
GO
CREATE TABLE ReadingEventTaken (
  ReadingEventTakenKey int PRIMARY KEY,
  ReadingEventTimingKey int,
  TakenFlag bit,
  ReadingPlanTypeKey int,
  ReadingNotes ntext,
  ReadingValue real
)
GO
CREATE TABLE ReadingEventTiming (
  ReadingEventTimingKey int PRIMARY KEY,
  ReadingEventKey int,
  ReadingTime datetime,
  ActiveFlag bit,
  Notes ntext,
  ReadingPlanTimingKey int
)
GO
CREATE TABLE ReadingPlanDays (
  ReadingPlanDayKey int PRIMARY KEY,
  ReadingPlanKey int,
  Notes ntext,
  DayNbr int,
  ActiveFlag bit,
  WeekPatternKey int
)
GO
CREATE TABLE ReadingPlans (
  ReadingPlanKey int PRIMARY KEY,
  ReadingPlanName nvarchar(255),
  ActiveFlag bit,
  Notes ntext,
  UOMClassKey int,
  WeekFrequencyKey int
)
GO
CREATE TABLE RecipeCategories (
  RecipeCategoryKey int PRIMARY KEY,
  RecipeTypeKey int,
  RecipeCategoryDesc nvarchar(255),
  ActiveFlag bit
)
GO
CREATE TABLE RecipeClasses (
  RecipeClassKey int PRIMARY KEY,
  RecipeClassDesc nvarchar(255),
  ActiveFlag bit,
  MainDishFlag bit,
  SoupsFlag bit,
  BakedFlag bit,
  FruitsFlag bit,
  SideFlag bit,
  SweetsFlag bit,
  AppetizerFlag bit,
  Specialflag bit,
  DrinksFlag bit
)
GO
CREATE TABLE RecipeImages (
  RecipeImageKey int PRIMARY KEY,
  RecipeImageName nvarchar(255),
  RecipeKey int,
  RecipeImage image,
  Notes ntext
)
GO
CREATE TABLE RecipeIngredients (
  RecipeIngredientKey int PRIMARY KEY,
  Seq int,
  ActiveFlag bit,
  Amount real,
  Notes ntext,
  PreparationMethodKey int,
  OptionalFlag bit,
  IngredientCookMethodKey int,
  RecipeKey int
)
GO
CREATE TABLE RecipeTypes (
  RecipeTypeKey int PRIMARY KEY,
  RecipeClassKey int,
  ActiveFlag bit,
  RecipeTypeDesc nvarchar(255),
  PrefabFlag bit,
  RawFlag bit,
  BeverageFlag bit
)
GO
CREATE TABLE Recipes (
  RecipeKey int PRIMARY KEY,
  MealTypeKey int,
  RecipeName nvarchar(255),
  ActiveFlag bit,
  RecipeCategoryKey int,
  FeedsQty real,
  CountryKey int,
  Instructions ntext,
  RecipeSource nvarchar(255),
  TempID int,
  PrepTime int
)
GO
CREATE TABLE StudyQuestionResultImages (
  StudyQuestionResultImageKey int PRIMARY KEY,
  ImageName nvarchar(255),
  StudyQuestionResultKey int,
  QuestionResultImage image,
  ImageNotes ntext
)
GO
CREATE TABLE StudyQuestionResults (
  StudyQuestionResultKey int PRIMARY KEY,
  StudyQuestionKey int,
  QuestionAnswerKey int,
  ActiveFlag bit,
  Explanation ntext,
  StudyTestgroupKey int
)
GO
CREATE TABLE StudyQuestions (
  StudyQuestionKey int PRIMARY KEY,
  QuestionKey int,
  StudyKey int,
  SeqNo int,
  QuestionActiveFlag bit,
  Answer nvarchar(255),
  ImportanceKey int
)
GO
CREATE TABLE StudyResults (
  StudyResultKey int PRIMARY KEY,
  StudyQuestionKey int,
  Answer nvarchar(255),
  AnswerNotes ntext,
  YesFlag bit,
  Percents decimal(19,4),
  ResultKey int,
  SupplementClaimKey int,
  RatingKey int,
  ClaimResultKey int,
  StudyTestGroupKey int
)
GO
CREATE TABLE StudyTestGroups (
  StudyTestGroupKey int PRIMARY KEY,
  StudyKey int,
  TestGroupName nvarchar(255),
  ActiveFlag bit,
  Notes ntext,
  SeqNo int,
  TestGroupTypeKey int
)
GO
CREATE TABLE Studies (
  StudyKey int PRIMARY KEY,
  StudyName nvarchar(255),
  StudyDesc ntext,
  StudyActiveFlag bit,
  SeqNo int,
  StudyStartDate datetime,
  StudyEndDate datetime,
  StudyTypeKey int,
  SitesNbr int,
  PlannedSubjects int,
  EvaluableSubjects int,
  Objectives ntext,
  StudyDesign ntext,
  Population ntext,
  Dose nvarchar(255),
  InclusionCriteria ntext,
  ExclusionCriteria ntext,
  EfficacyParameters ntext,
  SafetyParameters ntext,
  StatisticalMethods ntext
)
GO
CREATE TABLE StudyTypes (
  StudyTypeKey int PRIMARY KEY,
  StudyTypeActiveFlag bit,
  StudyTypeDesc nvarchar(255)
)
GO
CREATE TABLE SupplGroupClaims (
  SupplGroupClaimKey int PRIMARY KEY,
  SupplementGroupkey int,
  ClaimKey int,
  Notes ntext,
  SeqNbr int
)
GO
CREATE TABLE TestGroupSupplResultImages (
  TestGroupSupplResultImageKey int PRIMARY KEY,
  TestGroupSupplResultKey int,
  SupplResultImage image,
  ImageName nvarchar(255),
  ImageNotes ntext
)
GO
CREATE TABLE TestGroupSupplResults (
  TestGroupSupplResultKey int PRIMARY KEY,
  AnswerNotes ntext,
  YesFlag bit,
  SupplementClaimKey int,
  StudyTestGroupKey int,
  ResultKey int,
  CorrelationFactor real
)
GO
CREATE TABLE TestGroupSupplements (
  TestgroupSupplementKey int PRIMARY KEY,
  SupplementKey int,
  StudyTestgroupKey int,
  ActiveFlag bit
)
GO
CREATE TABLE TestGroupTypes (
  TestGroupTypeKey int PRIMARY KEY,
  TestGroupTypeDesc nvarchar(255),
  ActiveFlag bit,
  TestgroupFlag bit,
  ControlGroupFlag bit
)
GO
CREATE TABLE Drugs (
  DrugKey int PRIMARY KEY,
  DrugName nvarchar(255),
  DrugClassKey int,
  IntroductionDate datetime,
  PrescriptionFlag bit,
  GenericFlag bit,
  ControlledFlag bit,
  ActiveFlag bit
)
GO
CREATE TABLE DrugSideEffects (
  DrugSideEffectKey int PRIMARY KEY,
  DrugKey int,
  SideEffectTypeKey int,
  SeverityKey int,
  SideEffectDesc nvarchar(255)
)
GO
CREATE TABLE DrugTreatmentDoses (
  DrugTreatmentDoseKey int PRIMARY KEY,
  DrugTreatmentDoseDesc nvarchar(255),
  DrugKey int,
  ActiveFlag bit,
  AdultFlag bit,
  ChildFlag bit
)
GO
CREATE TABLE DisorderImages (
  DisorderImageKey int PRIMARY KEY,
  DisorderKey int,
  DisorderImage image,
  ImageName int
)
GO
CREATE TABLE Disorders (
  DisorderKey int PRIMARY KEY,
  DisorderName nvarchar(255),
  Notes ntext,
  Causes ntext
)
GO
CREATE TABLE DrugBenefits (
  DrugBenefitKey int PRIMARY KEY,
  DrugKey int,
  ActiveFlag bit,
  DrugBenefitDesc nvarchar(255)
)
GO
CREATE TABLE DrugClasses (
  DrugClassKey int PRIMARY KEY,
  DrugClassName nvarchar(255),
  ActiveFlag bit
)
GO
CREATE TABLE DrugDisorders (
  DrugDisorderKey int PRIMARY KEY,
  Drugkey int,
  Disorderkey int,
  ActiveFlag bit,
  Notes ntext,
  SeqNbr int
)
GO
CREATE TABLE DrugImages (
  DrugImageKey int PRIMARY KEY,
  DrugKey int,
  DrugImage image,
  DrugImageName nvarchar(255),
  DrugImageNotes ntext
)
GO
CREATE TABLE DrugRisks (
  DrugRiskKey int PRIMARY KEY,
  DrugKey int,
  DrugRiskDesc nvarchar(255),
  ActiveFlag bit
)
GO
CREATE TABLE SupplementClaims (
  SupplementClaimKey int PRIMARY KEY,
  SupplementClaimDesc nvarchar(255),
  Supplementkey int,
  ClaimKey int,
  SupplementClaimActiveFlag bit,
  RatingKey int
)
GO
CREATE TABLE SupplementEventIntake (
  SupplementEventIntakeKey int PRIMARY KEY,
  SupplementEventTimingKey int,
  SupplementPlanSupKey int,
  Dosage real,
  Notes ntext,
  ConsumedFlag bit
)
GO
CREATE TABLE SupplementEventTiming (
  SupplementEventTimingKey int PRIMARY KEY,
  SupplementPlanTimingKey int,
  SupplementEventKey int,
  Notes ntext
)
GO
CREATE TABLE SupplementEvents (
  SupplementEventKey int PRIMARY KEY,
  TestGroupSubjectKey int,
  SupplementIntakeDate datetime,
  SupplementIntakeTime datetime,
  EventStatusKey int,
  Notes ntext,
  SupplementPlanDayKey int
)
GO
CREATE TABLE SupplementFacts (
  SupplementFactKey int PRIMARY KEY,
  FactDesc nvarchar(255),
  FactAmount int,
  SupplementKey int,
  FactKey int
)
GO
CREATE TABLE SupplementImages (
  SupplementImageKey int PRIMARY KEY,
  SupplementImage image,
  SupplementImageName nvarchar(255),
  Notes ntext,
  SupplementKey int
)
GO
CREATE TABLE SupplementIngredients (
  SupplIngredientKey int PRIMARY KEY,
  ActiveFlag bit,
  SupplementKey int,
  Notes ntext,
  ContentAmount int,
  ContentAmountUOMKey int,
  DrugKey int
)
GO
CREATE TABLE SupplementPlanDays (
  SupplementPlanDayKey int PRIMARY KEY,
  SupplementPlanKey int,
  ActiveFlag bit,
  DayNbr int,
  Notes ntext,
  WeekPatternKey int
)
GO
CREATE TABLE SupplementPlans (
  SupplementPlanKey int PRIMARY KEY,
  SupplementPlanActiveFlag bit,
  SupplementPlanName nvarchar(255),
  SupplementPlanDesc nvarchar(255),
  WeekFrequencyKey int
)
GO
CREATE TABLE SupplementPlanSup (
  SupplementPlanSupKey int PRIMARY KEY,
  SupplementPlanTimingKey int,
  SupplementKey int,
  ActiveFlag bit,
  Notes ntext,
  Dose real
)
GO
CREATE TABLE SupplementPlanTiming (
  SupplementPlanTimingKey int PRIMARY KEY,
  SupplementPlanDayKey int,
  ActiveFlag bit,
  Notes ntext,
  TimingKey int,
  MealTimingKey int
)
GO
CREATE TABLE SupplementPurposes (
  SupplementPurposeKey int PRIMARY KEY,
  SupplementPurposeNotes ntext,
  SupplementKey int,
  PurposeKey int
)
GO
CREATE TABLE SupplementRelations (
  SupplRelationKey int PRIMARY KEY,
  ActiveFlag bit,
  SourceSupplementKey int,
  RelatedSupplementKey int,
  Notes ntext
)
GO
CREATE TABLE Supplements (
  SupplementKey int PRIMARY KEY,
  SupplementName nvarchar(255),
  SupplementActiveFlag bit,
  ServingSizeUOMkey int,
  SupplementTypeKey int,
  GlycemicIndex int,
  ManufacturerKey int,
  SupplementCode nvarchar(255),
  SupplementMethodKey int,
  SupplementGroupKey int,
  ServingSize real,
  ServingMilligrams real,
  ConserveMethodKey int,
  BarscanCode int,
  SupplementDesc ntext,
  RecommendedUse ntext,
  Warning ntext,
  Theory ntext,
  ScientificSupport ntext,
  Safety ntext,
  Value nvarchar(255),
  Reference ntext
)
GO
CREATE TABLE CircumstanceScores (
  CircumstanceScoreKey int PRIMARY KEY,
  CircumstanceKey int,
  ScoreKey int,
  CircumstanceScoreDesc nvarchar(255),
  DefaultFlag bit,
  ActiveFlag bit,
  RangeFrom real,
  RangeTo real
)
GO
CREATE TABLE Circumstances (
  CircumstanceKey int PRIMARY KEY,
  CircumstanceDesc nvarchar(255),
  ActiveFlag bit
)
GO
CREATE TABLE SportEventCircumstances (
  SportEventCircumstanceKey int PRIMARY KEY,
  SportEventkey int,
  CircumstanceKey int,
  Notes ntext
)
GO
CREATE TABLE SportEventCircumstanceScores (
  SportEventCircumstanceScoreKey int PRIMARY KEY,
  SportEventCircumstanceKey int,
  CircumstanceScoreKey int,
  Notes ntext
)
GO
CREATE TABLE SportEventImages (
  SportEventImageKey int PRIMARY KEY,
  SportEventKey int,
  SportEventImage image,
  ImageName nvarchar(255),
  Notes ntext
)
GO
CREATE TABLE MaxLoadReadEvents (
  MaxLoadReadEventKey int PRIMARY KEY,
  TestgroupSubjectKey int,
  ActiveFlag bit,
  ReadingDate datetime,
  Notes ntext,
  WOPlankey int
)
GO
CREATE TABLE MaxloadExercises (
  MaxLoadExerKey int PRIMARY KEY,
  MaxLoadReadEventKey int,
  ActiveFlag bit,
  MaxLoad int,
  WOPlanExerciseKey int,
  Notes ntext
)
GO
CREATE TABLE SportEventResults (
  SportEventResultKey int PRIMARY KEY,
  SportEventKey int,
  SportPlanTrainingKey int,
  Hrs int,
  Minut int,
  DoneFlag bit,
  Notes ntext,
  Distance real,
  Placement real,
  Sec real
)
GO
CREATE TABLE SportEventTypes (
  SportEventTypeKey int PRIMARY KEY,
  SportEventTypeDesc nvarchar(255),
  ActiveFlag bit,
  TrainingFlag bit,
  CompetitionFlag bit
)
GO
CREATE TABLE SportEvents (
  SportEventKey int PRIMARY KEY,
  TestgroupSubjectKey int,
  EventDate datetime,
  EventTime datetime,
  SportPlanTimingKey int,
  Notes ntext,
  SportEventTypeKey int,
  EventStatusKey int
)
GO
CREATE TABLE SportPlanTiming (
  SportPlanTimingKey int PRIMARY KEY,
  SportPlanKey int,
  ActiveFlag bit,
  DayNbr int,
  TimingKey int,
  Notes ntext,
  WeekPatternKey int
)
GO
CREATE TABLE SportPlanTraining (
  SportPlanTrainingKey int PRIMARY KEY,
  SportPlanTimingKey int,
  SeqNbr int,
  SportTrainingKey int,
  ActiveFlag bit,
  Notes ntext
)
GO
CREATE TABLE SportPlans (
  SportPlanKey int PRIMARY KEY,
  SportKey int,
  SportPlanName nvarchar(255),
  ActiveFlag bit,
  WeekFrequencyKey int,
  DistanceUOMKey int
)
GO
CREATE TABLE SportTrainingGroups (
  SportTrainingGroupKey int PRIMARY KEY,
  TrainingGroupDesc nvarchar(255),
  ActiveFlag bit
)
GO
CREATE TABLE SportTrainingImages (
  SportTrainingImageKey int PRIMARY KEY,
  SportTrainingKey int,
  SportTrainingImage image,
  ImageName nvarchar(255),
  Notes ntext
)
GO
CREATE TABLE SportTraining (
  SportTrainingKey int PRIMARY KEY,
  SportKey int,
  TrainingUnitName nvarchar(255),
  ActiveFlag bit,
  Notes ntext,
  SportTrainingGroupKey int
)
GO
CREATE TABLE Sports (
  SportKey int PRIMARY KEY,
  SportDesc nvarchar(255),
  ActiveFlag bit
)
GO
CREATE TABLE WOEventExercises (
  WOEventExerciseKey int PRIMARY KEY,
  WOEventKey int,
  SeqNo int,
  DoneFlag bit,
  Notes ntext,
  MaxLoadExerKey int,
  Duration real
)
GO
CREATE TABLE WOPlanExercises (
  WOPlanExerciseKey int PRIMARY KEY,
  WOPlanTimingKey int,
  SeqNo int,
  ActiveFlag bit,
  EquipmentExerciseKey int
)
GO
CREATE TABLE WOPlanWorkDistance (
  WOplanWorkDistanceKey int PRIMARY KEY,
  WOPlanExerciseKey int,
  WorkDistanceKey int,
  ActiveFlag bit
)
GO
CREATE TABLE WOPlans (
  WOPlankey int PRIMARY KEY,
  WOPlanTitle nvarchar(255),
  ActiveFlag bit,
  WorkoutTypeKey int,
  WOPlanDuration int,
  WOPlanDesc nvarchar(255),
  CreationDate datetime,
  WeekFrequencyKey int
)
GO
CREATE TABLE WOplanSets (
  WOPlanSetKey int PRIMARY KEY,
  WOPlanExerciseKey int,
  ActiveFlag bit,
  WOplanSet int,
  WOplanRest int,
  IntensityKey int,
  Notes ntext
)
GO
CREATE TABLE WOplanTiming (
  WOplanTimingKey int PRIMARY KEY,
  WOplanKey int,
  WorkoutTimingKey int,
  DayNbr int,
  Notes ntext,
  ActiveFlag bit,
  WeekPatternKey int
)
GO
CREATE TABLE WOEvents (
  WOEventKey int PRIMARY KEY,
  TestGroupSubjectKey int,
  WOEventDate datetime,
  WOPlanTimingKey int,
  WOEventTime datetime,
  WOEventDuration int,
  EventStatusKey int,
  Notes ntext
)
GO
CREATE TABLE WOEventSets (
  WOEventSetKey int PRIMARY KEY,
  WOEventExerciseKey int,
  WOplanSetKey int,
  ActualLoad int,
  ActualReps int,
  ActualRest int,
  StartBPM int,
  EndBPM int
)
GO
CREATE TABLE lu_AgeRanges (
  AgeRangeKey int PRIMARY KEY,
  Age int
)
GO
CREATE TABLE lu_BloodTypes (
  BloodTypeKey int PRIMARY KEY,
  BloodTypeDesc nvarchar(255)
)
GO
CREATE TABLE lu_BodyTypes (
  BodyTypeKey int PRIMARY KEY,
  BodyTypeDesc nvarchar(50)
)
GO
CREATE TABLE lu_ConservationMethods (
  ConservationMethodKey int PRIMARY KEY,
  ConservationMethodDesc nvarchar(255)
)
GO
CREATE TABLE lu_EventStatus (
  EvenStatusKey int PRIMARY KEY,
  EventStatusDesc nvarchar(255)
)
GO
CREATE TABLE lu_HungerLevels (
  HungerLevelKey int PRIMARY KEY,
  HungerLevelDesc nvarchar(255)
)
GO
CREATE TABLE lu_Importance (
  ImportanceKey int PRIMARY KEY,
  ImportanceDesc nvarchar(255)
)
GO
CREATE TABLE lu_MealTiming (
  MealTimingKey int PRIMARY KEY,
  TimingDesc nvarchar(255)
)
GO
CREATE TABLE lu_PreparationMethods (
  PreparationMethodKey int PRIMARY KEY,
  PreparationMethodDesc nvarchar(255)
)
GO
CREATE TABLE lu_Severity (
  SeverityKey int PRIMARY KEY,
  SeverityDesc nvarchar(255)
)
GO
CREATE TABLE lu_Sexes (
  SexKey int PRIMARY KEY,
  SexDesc nvarchar(255)
)
GO
CREATE TABLE lu_SupplementMethods (
  SupplementMethodKey int PRIMARY KEY,
  SupplementMethodDesc nvarchar(255)
)
GO
CREATE TABLE lu_WeekDays (
  WeekDayKey int PRIMARY KEY,
  WeekDayDesc nvarchar(255)
)
GO
CREATE TABLE lu_WeekFrequency (
  WeekFrequencyKey int PRIMARY KEY,
  WeekFrequencyDesc nvarchar(255)
)
GO
CREATE TABLE lu_WeekPattern (
  WeekPatternKey int PRIMARY KEY,
  WeekFrequencyKey int,
  WeekDayKey int,
  WeekDesc nvarchar(255)
)
GO
CREATE TABLE ClaimType_Info (
  ClaimTypeKey int PRIMARY KEY,
  ClaimTypeDesc nvarchar(255)
)
GO
CREATE TABLE lu_facttypes (
  FactTypeKey int PRIMARY KEY,
  FactTypeDesc nvarchar(255)
)
GO
CREATE TABLE lu_QuestionGroups (
  QuestionGroupKey int PRIMARY KEY,
  QuestionGroupDesc nvarchar(255)
)
GO
CREATE TABLE Resource_types_info (
  ResourceTypeKey int PRIMARY KEY,
  ResourceTypeDesc nvarchar(255)
)
GO
CREATE TABLE lu_score (
  ScoreKey int PRIMARY KEY,
  ScoreDesc nvarchar(255)
)
GO
CREATE TABLE Ath_DietReadingTiming (
  DietReadingTimingKey int PRIMARY KEY,
  DietReadingTimingDesc nvarchar(50)
)
GO
CREATE TABLE Ath_Frequencies (
  FrequencyKey int PRIMARY KEY,
  FrequencyDesc nvarchar(255)
)
GO
CREATE TABLE Diet_Qualifiers (
  QualifierKey int PRIMARY KEY,
  QualifierDesc nvarchar(255)
)
GO
CREATE TABLE ActivPlan_Timing (
  ActivityTimingKey int PRIMARY KEY,
  ActivityTimingDesc nvarchar(255)
)
GO
CREATE TABLE Activ_MinMax (
  MinMaxKey int PRIMARY KEY,
  MinMaxDesc nvarchar(255)
)
GO
CREATE TABLE Activ_Vigor (
  VigorKey int PRIMARY KEY,
  VigorDesc nvarchar(255),
  Vigor nvarchar(255),
  METLevel real
)
GO
CREATE TABLE Exer_MuscleGroup (
  MuscleGroupKey int PRIMARY KEY,
  MuscleGroupName nvarchar(255)
)
GO
CREATE TABLE Exer_Muscles (
  MuscleKey int PRIMARY KEY,
  MuscleDesc nvarchar(255),
  LatinDesc nvarchar(255),
  MuscleGroupKey int,
  Muscle nvarchar(255)
)
GO
CREATE TABLE CondTest_FitnessType_Info (
  FitnessTypeKey int PRIMARY KEY,
  FitnessTypeDesc nvarchar(255),
  Notes ntext
)
GO
CREATE TABLE Nutr_Compliance (
  ComplianceKey int PRIMARY KEY,
  ComplianceDesc nvarchar(255),
  ComplianceLevel int
)
GO
CREATE TABLE Nutr_Cook (
  CookMethodKey int PRIMARY KEY,
  CookMethodDesc nvarchar(255)
)
GO
CREATE TABLE Nutr_FoodItemTypes (
  FoodItemTypeKey int PRIMARY KEY,
  FoodItemTypeDesc nvarchar(255)
)
GO
CREATE TABLE Nutr_FoodProcess (
  FoodProcessingKey int PRIMARY KEY,
  FoodProcessingDesc nvarchar(255)
)
GO
CREATE TABLE Vend_CommTypes (
  CommunicationTypeKey int PRIMARY KEY,
  CommunicationTypeDesc nvarchar(255)
)
GO
CREATE TABLE ReadPlan_ReadingTiming (
  ReadingTimingKey int PRIMARY KEY,
  ReadingTimingDesc nvarchar(255)
)
GO
CREATE TABLE Recip_MealTypes (
  MealTypeKey int PRIMARY KEY,
  MealTypeDesc nvarchar(255)
)
GO
CREATE TABLE StudResults_Results (
  ResultKey int PRIMARY KEY,
  ResultDesc nvarchar(255)
)
GO
CREATE TABLE Drug_SideEffectTypes (
  SideEffectTypeKey int PRIMARY KEY,
  SideEffectTypeDesc nvarchar(255)
)
GO
CREATE TABLE Supl_Groups (
  SupplementGroupKey int PRIMARY KEY,
  SupplementGroupName nvarchar(255)
)
GO
CREATE TABLE Supl_Purpose (
  PurposeKey int PRIMARY KEY,
  PurposeDesc nvarchar(255)
)
GO
CREATE TABLE Supl_Type (
  SupplementTypeKey int PRIMARY KEY,
  SupplementTypeDesc nvarchar(255)
)
GO
CREATE TABLE supPlan_timing (
  TimingKey int PRIMARY KEY,
  TimingDesc nvarchar(255)
)
GO
CREATE TABLE supl_ratings (
  RatingsKey int PRIMARY KEY,
  RatingDesc nvarchar(255)
)
GO
CREATE TABLE SportPlan_Timing (
  DayTimingKey int PRIMARY KEY,
  DayTimingDesc nvarchar(255)
)
GO
CREATE TABLE WOpl_Intensities (
  IntensityKey int PRIMARY KEY,
  Intensity nvarchar(255),
  SeqNo smallint
)
GO
CREATE TABLE WOpl_Timing (
  WorkoutTimingKey int PRIMARY KEY,
  WorkoutTimingDesc nvarchar(255)
)
GO
CREATE TABLE WOpl_WorkoutTypes (
  WorkoutTypeKey int PRIMARY KEY,
  [Workout Type] nvarchar(255)
)
GO
CREATE VIEW UOM_Base AS SELECT t0.UOMTypeKey, t0.UOMKey, t0.UOMDesc, t0.BaseFlag FROM UOM t0
  WHERE t0.BaseFlag = 1
GO
CREATE VIEW UOMclass_lu AS SELECT t0.UOMClassKey, t0.UOMClassDesc FROM UOMClasses t0
GO
CREATE VIEW UOMtype_Info AS SELECT t0.UOMTypeKey, t0.UOMTypeDesc FROM UOMTypes t0
GO
CREATE VIEW Facts_UOM AS SELECT t0.UOMKey, t0.UOMDesc FROM UOM t0
  WHERE t0.FactFlag = 1
GO
CREATE VIEW FactType_Info AS SELECT t0.FactTypeKey, t0.FactTypeDesc FROM lu_facttypes t0
GO
CREATE VIEW QuestionGroup_LU AS SELECT t0.QuestionGroupKey, t0.QuestionGroupDesc FROM lu_QuestionGroups t0
GO
CREATE VIEW TestGrp_Types AS SELECT t0.TestGroupTypeKey, t0.TestGroupTypeDesc FROM TestGroupTypes t0
GO
CREATE VIEW lu_UOM_Target AS SELECT t0.UOMTypeKey, t0.UOMKey, t0.UOMDesc, t1.UOMTypeDesc, t0.UOMDesc AS UOM FROM UOM t0
  LEFT JOIN UOMTypes t1 ON t1.UOMTypeKey = t0.UOMTypeKey
GO
CREATE VIEW Ath_ActivityPlans AS SELECT t0.ActivityPlanKey, t0.ActivityPlanTitle FROM ActivityPlans t0
GO
CREATE VIEW Ath_AthleteInfo AS SELECT t0.AthleteKey, t0.UOMClassKey, t0.AthleteName FROM Athletes t0
GO
CREATE VIEW Ath_BodyType_E AS SELECT t0.BodyTypeKey, t0.BodyTypeDesc FROM lu_BodyTypes t0
GO
CREATE VIEW Ath_BodyTypes AS SELECT t0.BodyTypeKey, t0.BodyTypeDesc FROM lu_BodyTypes t0
GO
CREATE VIEW Ath_DietReadingTypes AS SELECT DISTINCT t1.AthleteKey, t0.ReadingTypeUOMKey, t3.ReadingTypeDesc, t5.UOMDesc, t3.ReadingTypeDesc AS [Reading Type] FROM AthleteDietReadingTypes t0
  LEFT JOIN AthleteDietStages t1 ON t1.AthleteDietStageKey = t0.AthleteDietStageKey
  LEFT JOIN ReadingTypeUOM t2 ON t2.ReadingTypeUOMKey = t0.ReadingTypeUOMKey
  LEFT JOIN ReadingTypes t3 ON t3.ReadingTypeKey = t2.ReadingTypeKey
  LEFT JOIN UOMmetrics t4 ON t4.UOMmetricKey = t2.UOMMetricKey
  LEFT JOIN UOM t5 ON t5.UOMKey = t4.UOMKey
GO
CREATE VIEW Ath_Diets AS SELECT t0.DietKey, t0.DietDesc FROM Diets t0
GO
CREATE VIEW Ath_Equip_Exer AS SELECT t0.EquipmentExcerciseKey, t1.EquipmentDesc AS [Equipment Desc], t2.ExerciseDesc AS [Exercise Desc], t2.ExerciseDesc AS EquipmentExcerciseDesc FROM EquipmentExcercises t0
  LEFT JOIN Equipment t1 ON t1.EquipmentKey = t0.EquipmenKey
  LEFT JOIN Exercises t2 ON t2.ExerciseKey = t0.ExcerciseKey
GO
CREATE VIEW Ath_MealPlans AS SELECT t0.MealPlanKey, t0.MealPlanName FROM MealPlans t0
GO
CREATE VIEW Ath_ReadingPlans AS SELECT t0.ReadingPlanKey, t0.ReadingPlanName, t0.UOMClassKey FROM ReadingPlans t0
GO
CREATE VIEW Ath_Severity AS SELECT t0.SeverityKey, t0.SeverityDesc FROM lu_Severity t0
GO
CREATE VIEW Ath_Sexes AS SELECT t0.SexKey AS Sexkey, t0.SexDesc FROM lu_Sexes t0
GO
CREATE VIEW Ath_Sportplans AS SELECT t0.SportPlanKey, t0.SportPlanName FROM SportPlans t0
GO
CREATE VIEW Ath_SuplPlans AS SELECT t0.SupplementPlanKey, t0.SupplementPlanName FROM SupplementPlans t0
GO
CREATE VIEW Ath_UOMclasses AS SELECT t0.UOMClassKey, t0.UOMClassDesc FROM UOMClasses t0
GO
CREATE VIEW Ath_UOMworkoutWeight AS SELECT t0.UOMKey, t2.UOMDesc, a.AthleteKey FROM UOMmetrics t0
  LEFT JOIN Athletes a ON a.UOMClassKey = t0.UOMClassKey
  LEFT JOIN UOM t2 ON t2.UOMKey = t0.UOMKey
  WHERE t2.WorkoutWeightFlag = 1
GO
CREATE VIEW Ath_WorkDistanceUOM AS SELECT t0.UOMKey, t1.UOMDesc, t0.UOMClassKey FROM UOMmetrics t0
  LEFT JOIN UOM t1 ON t1.UOMKey = t0.UOMKey
  WHERE t1.CentimeterFlag = 1 OR t1.InchFlag = 1
GO
CREATE VIEW Ath_dietstage_info AS SELECT t1.AthleteDietStageKey, t0.DietStageKey, t0.StageDesc AS [Diet Stage], t0.StageNo, t0.DietKey FROM DietStages t0
  LEFT JOIN AthleteDietStages t1 ON t1.DietStageKey = t0.DietStageKey
GO
CREATE VIEW Ath_dietstages AS SELECT t0.DietStageKey, t0.DietKey, t0.StageDesc AS [Diet Stage], t0.StageNo FROM DietStages t0
GO
CREATE VIEW Ath_elements AS SELECT t0.ElementKey, t0.ElementDesc FROM Elements t0
GO
CREATE VIEW Ath_fitnessplans AS SELECT t0.ConditionPlanKey, t0.ConditionPlanName, t0.UOMClassKey FROM ConditionPlans t0
GO
CREATE VIEW Ath_StudyTestGroups AS SELECT t0.StudyTestGroupKey, t0.StudyKey, t1.StudyName, t0.TestGroupName, t0.TestGroupName AS [Study TestGroup Name] FROM StudyTestGroups t0
  LEFT JOIN Studies t1 ON t1.StudyKey = t0.StudyKey
GO
CREATE VIEW Ath_DietReadingPlan AS SELECT t0.ReadingPlanKey, t0.ReadingPlanName, t0.UOMClassKey FROM ReadingPlans t0
GO
CREATE VIEW ath_bloodtypes AS SELECT t0.BloodTypeKey, t0.BloodTypeDesc AS [Blood Type] FROM lu_BloodTypes t0
GO
CREATE VIEW ath_woplantiming AS SELECT t0.WOplanTimingKey, t1.WOPlanTitle, t0.DayNbr, t2.WorkoutTimingDesc, t1.WOPlanTitle AS [WO Plans] FROM WOplanTiming t0
  LEFT JOIN WOPlans t1 ON t1.WOPlankey = t0.WOplanKey
  LEFT JOIN WOpl_Timing t2 ON t2.WorkoutTimingKey = t0.WorkoutTimingKey
GO
CREATE VIEW Diet_Facts AS SELECT t0.FactKey, t0.FactDesc, t1.UOMDesc AS FactUOMDesc FROM Facts t0
  LEFT JOIN UOM t1 ON t1.UOMKey = t0.FactUOMKey
GO
CREATE VIEW Diet_Types AS SELECT t0.DietTypeKey, t0.DietTypeDesc FROM DietTypes t0
GO
CREATE VIEW ActivEvent_Activ_Info AS SELECT t0.ActivityEventActivityKey, t2.ActivityDesc FROM ActivityEventActivities t0
  LEFT JOIN ActivityPlanActivities t1 ON t1.ActivityPlanActivitykey = t0.ActivityPlanActivityKey
  LEFT JOIN Activities t2 ON t2.ActivityKey = t1.ActivityKey
GO
CREATE VIEW ActivEvent_Activity AS SELECT t0.ActivityPlanActivitykey, t1.ActivityEventKey, t0.ActivityPlanTimingKey, t2.ActivityDesc FROM ActivityPlanActivities t0
  LEFT JOIN ActivityEvents t1 ON t1.ActivityPlanTimingKey = t0.ActivityPlanTimingKey
  LEFT JOIN Activities t2 ON t2.ActivityKey = t0.ActivityKey
GO
CREATE VIEW ActivEvent_Athlete_Info AS SELECT t0.TestGroupSubjectKey, t1.AthleteName, t2.TestGroupName, t0.StartDate AS [Group Start Date], t3.StudyName FROM TestGroupSubjects t0
  LEFT JOIN Athletes t1 ON t1.AthleteKey = t0.AthleteKey
  LEFT JOIN StudyTestGroups t2 ON t2.StudyTestGroupKey = t0.StudyTestGroupKey
  LEFT JOIN Studies t3 ON t3.StudyKey = t0.StudyKey
GO
CREATE VIEW ActivEvent_F_ActivCal AS SELECT t0.ActivityEventActivityKey, SUM(d.Duration * t4.METLevel) AS [Fem Activity Calories] FROM ActivityEventActivities t0
  LEFT JOIN ActivityEventDuration d ON d.ActivityEventActivityKey = t0.ActivityEventActivityKey
  LEFT JOIN ActivityPlanEnergy t2 ON t2.ActivityPlanEnergyKey = d.ActivityPlanEnergyKey
  LEFT JOIN ActivityEnergy t3 ON t3.ActivityEnergyKey = t2.ActivityEnergyKey
  LEFT JOIN Activ_Vigor t4 ON t4.VigorKey = t3.VigorKey
  GROUP BY t0.ActivityEventActivityKey
GO
CREATE VIEW ActivEvent_F_EventCal AS SELECT t0.ActivityEventKey, SUM(d.Duration * t5.METLevel) AS [Fem Event Calories] FROM ActivityEvents t0
  LEFT JOIN ActivityEventActivities a ON a.ActivityEventKey = t0.ActivityEventKey
  LEFT JOIN ActivityEventDuration d ON d.ActivityEventActivityKey = a.ActivityEventActivityKey
  LEFT JOIN ActivityPlanEnergy t3 ON t3.ActivityPlanEnergyKey = d.ActivityPlanEnergyKey
  LEFT JOIN ActivityEnergy t4 ON t4.ActivityEnergyKey = t3.ActivityEnergyKey
  LEFT JOIN Activ_Vigor t5 ON t5.VigorKey = t4.VigorKey
  GROUP BY t0.ActivityEventKey
GO
CREATE VIEW ActivEvent_Graph_EventCalories_female AS SELECT t0.ActivityEventKey, t4.AthleteName, t0.EventDate, t6.ActivityPlanTitle, SUM(d.Duration * t9.METLevel) AS [Fem Event Calories] FROM ActivityEvents t0
  LEFT JOIN ActivityEventActivities a ON a.ActivityEventKey = t0.ActivityEventKey
  LEFT JOIN ActivityEventDuration d ON d.ActivityEventActivityKey = a.ActivityEventActivityKey
  LEFT JOIN TestGroupSubjects t3 ON t3.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN Athletes t4 ON t4.AthleteKey = t3.AthleteKey
  LEFT JOIN ActivityPlanTiming t5 ON t5.ActivityPlanTimingKey = t0.ActivityPlanTimingKey
  LEFT JOIN ActivityPlans t6 ON t6.ActivityPlanKey = t5.ActivityPlanKey
  LEFT JOIN ActivityPlanEnergy t7 ON t7.ActivityPlanEnergyKey = d.ActivityPlanEnergyKey
  LEFT JOIN ActivityEnergy t8 ON t8.ActivityEnergyKey = t7.ActivityEnergyKey
  LEFT JOIN Activ_Vigor t9 ON t9.VigorKey = t8.VigorKey
  GROUP BY t0.ActivityEventKey, t4.AthleteName, t0.EventDate, t6.ActivityPlanTitle
GO
CREATE VIEW ActivEvent_Graph_EventCalories_male AS SELECT t0.ActivityEventKey, t4.AthleteName, t0.EventDate, t6.ActivityPlanTitle, SUM(d.Duration * t9.METLevel) AS [Mal Event Calories] FROM ActivityEvents t0
  LEFT JOIN ActivityEventActivities a ON a.ActivityEventKey = t0.ActivityEventKey
  LEFT JOIN ActivityEventDuration d ON d.ActivityEventActivityKey = a.ActivityEventActivityKey
  LEFT JOIN TestGroupSubjects t3 ON t3.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN Athletes t4 ON t4.AthleteKey = t3.AthleteKey
  LEFT JOIN ActivityPlanTiming t5 ON t5.ActivityPlanTimingKey = t0.ActivityPlanTimingKey
  LEFT JOIN ActivityPlans t6 ON t6.ActivityPlanKey = t5.ActivityPlanKey
  LEFT JOIN ActivityPlanEnergy t7 ON t7.ActivityPlanEnergyKey = d.ActivityPlanEnergyKey
  LEFT JOIN ActivityEnergy t8 ON t8.ActivityEnergyKey = t7.ActivityEnergyKey
  LEFT JOIN Activ_Vigor t9 ON t9.VigorKey = t8.VigorKey
  GROUP BY t0.ActivityEventKey, t4.AthleteName, t0.EventDate, t6.ActivityPlanTitle
GO
CREATE VIEW ActivEvent_M_ActivCal AS SELECT t0.ActivityEventActivityKey, SUM(d.Duration * t4.METLevel) AS [Mal Activity Calories] FROM ActivityEventActivities t0
  LEFT JOIN ActivityEventDuration d ON d.ActivityEventActivityKey = t0.ActivityEventActivityKey
  LEFT JOIN ActivityPlanEnergy t2 ON t2.ActivityPlanEnergyKey = d.ActivityPlanEnergyKey
  LEFT JOIN ActivityEnergy t3 ON t3.ActivityEnergyKey = t2.ActivityEnergyKey
  LEFT JOIN Activ_Vigor t4 ON t4.VigorKey = t3.VigorKey
  GROUP BY t0.ActivityEventActivityKey
GO
CREATE VIEW ActivPlan_ActivityInfo AS SELECT t0.ActivityPlanActivitykey, t1.ActivityDesc AS Activity FROM ActivityPlanActivities t0
  LEFT JOIN Activities t1 ON t1.ActivityKey = t0.ActivityKey
GO
CREATE VIEW ActivPlan_Activity AS SELECT t0.ActivityKey, t0.ActivityDesc, t1.ActivityTypeDesc, t0.ActivityDesc AS Activity FROM Activities t0
  LEFT JOIN ActivityTypes t1 ON t1.ActivityTypeKey = t0.ActivityTypeKey
GO
CREATE VIEW ActivPlan_Athletes AS SELECT t0.AthleteKey, t0.AthleteName FROM Athletes t0
GO
CREATE VIEW ActivPlan_Energy AS SELECT t0.ActivityEnergyKey, t1.ActivityPlanActivitykey, t2.VigorDesc, t2.METLevel FROM ActivityEnergy t0
  LEFT JOIN ActivityPlanActivities t1 ON t1.ActivityKey = t0.Activitykey
  LEFT JOIN Activ_Vigor t2 ON t2.VigorKey = t0.VigorKey
GO
CREATE VIEW ActivPlan_Hrs_SumDuration AS SELECT t0.ActivityPlanTimingKey, SUM(a.PlannedDuration) / 60 AS [Hrs Sum Duration], SUM(a.PlannedDuration) AS [Sum Duration] FROM ActivityPlanTiming t0
  LEFT JOIN ActivityPlanActivities a ON a.ActivityPlanTimingKey = t0.ActivityPlanTimingKey
  GROUP BY t0.ActivityPlanTimingKey
GO
CREATE VIEW ActivPlan_Pattern AS SELECT t0.WeekPatternKey, t1.ActivityPlanKey, t0.WeekFrequencyKey, t2.WeekFrequencyDesc, t3.WeekDayDesc, t0.WeekDesc, t0.WeekDesc AS [Pattern Desc] FROM lu_WeekPattern t0
  LEFT JOIN ActivityPlans t1 ON t1.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekFrequency t2 ON t2.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekDays t3 ON t3.WeekDayKey = t0.WeekDayKey
GO
CREATE VIEW ActivPlan_SumDuration AS SELECT t0.ActivityPlanTimingKey, t0.DayNbr, SUM(a.PlannedDuration) AS [Sum Duration], SUM(a.PlannedDuration / 60.0) AS [Hr Duration] FROM ActivityPlanTiming t0
  LEFT JOIN ActivityPlanActivities a ON a.ActivityPlanTimingKey = t0.ActivityPlanTimingKey
  GROUP BY t0.ActivityPlanTimingKey, t0.DayNbr
GO
CREATE VIEW ActivPlan_WeekDays AS SELECT t0.WeekDayKey, t0.WeekDayDesc FROM lu_WeekDays t0
GO
CREATE VIEW ActivPlan_WeekFrequency AS SELECT t0.WeekFrequencyKey, t0.WeekFrequencyDesc FROM lu_WeekFrequency t0
GO
CREATE VIEW Activ_Desc AS SELECT t0.ActivityEnergyKey, t1.ActivityDesc AS ActivDesc FROM ActivityEnergy t0
  LEFT JOIN Activities t1 ON t1.ActivityKey = t0.Activitykey
GO
CREATE VIEW Activ_Type AS SELECT t0.ActivityTypeKey, t0.ActivityTypeDesc FROM ActivityTypes t0
GO
CREATE VIEW Exer_Athlete_Info AS SELECT t0.AthleteKey, t0.AthleteName, t0.UOMClassKey FROM Athletes t0
GO
CREATE VIEW Exer_Athletes AS SELECT t0.AthleteKey, t0.AthleteName FROM Athletes t0
GO
CREATE VIEW Exer_EquipExer AS SELECT t0.EquipmentExcerciseKey, t1.ExerciseDesc AS [Equipment Exerercise], t2.EquipmentDesc AS Equipment, t1.ExerciseDesc AS Exercise FROM EquipmentExcercises t0
  LEFT JOIN Exercises t1 ON t1.ExerciseKey = t0.ExcerciseKey
  LEFT JOIN Equipment t2 ON t2.EquipmentKey = t0.EquipmenKey
GO
CREATE VIEW Exer_Equip AS SELECT t0.EquipmentKey, t0.EquipmentDesc FROM Equipment t0
GO
CREATE VIEW Exer_MovementType AS SELECT t0.MovementTypeKey, t0.MovementTypeDesc FROM MovementTypes t0
GO
CREATE VIEW Exer_UOMDistance AS SELECT t0.UOMKey, t0.UOMDesc FROM UOM t0
  WHERE t0.CentimeterFlag = 1 OR t0.InchFlag = 1
GO
CREATE VIEW Exer_UOMType AS SELECT t0.UOMTypeKey, t0.UOMTypeDesc FROM UOMTypes t0
GO
CREATE VIEW Exer_UOMclass AS SELECT t0.UOMClassKey, t0.UOMClassDesc FROM UOMClasses t0
GO
CREATE VIEW Exer_UOMdistance_Info AS SELECT t0.UOMKey, t1.UOMDesc, t0.UOMClassKey FROM UOMmetrics t0
  LEFT JOIN UOM t1 ON t1.UOMKey = t0.UOMKey
  WHERE t1.CentimeterFlag = 1 OR t1.InchFlag = 1
GO
CREATE VIEW Exer_WOClass AS SELECT t0.WorkoutClassKey, t0.WorkoutClassDesc FROM WorkoutClasses t0
GO
CREATE VIEW Exer_exercises AS SELECT t0.ExerciseKey, t0.ExerciseDesc FROM Exercises t0
GO
CREATE VIEW ActivEvent_M_EventCal AS SELECT t0.ActivityEventKey, SUM(d.Duration * t5.METLevel) AS [Mal Event Calories] FROM ActivityEvents t0
  LEFT JOIN ActivityEventActivities a ON a.ActivityEventKey = t0.ActivityEventKey
  LEFT JOIN ActivityEventDuration d ON d.ActivityEventActivityKey = a.ActivityEventActivityKey
  LEFT JOIN ActivityPlanEnergy t3 ON t3.ActivityPlanEnergyKey = d.ActivityPlanEnergyKey
  LEFT JOIN ActivityEnergy t4 ON t4.ActivityEnergyKey = t3.ActivityEnergyKey
  LEFT JOIN Activ_Vigor t5 ON t5.VigorKey = t4.VigorKey
  GROUP BY t0.ActivityEventKey
GO
CREATE VIEW ActivEvent_Plan AS SELECT t0.ActivityPlanTimingKey, s.TestGroupSubjectKey, t3.ActivityPlanTitle, t0.DayNbr, t3.ActivityPlanTitle AS [Plan Title], t4.WeekDesc, t5.WeekDayDesc FROM ActivityPlanTiming t0
  LEFT JOIN AthleteActivityPlans ap ON ap.ActivityPlanKey = t0.ActivityPlanKey
  LEFT JOIN TestGroupSubjects s ON s.AthleteKey = ap.AthleteKey
  LEFT JOIN ActivityPlans t3 ON t3.ActivityPlanKey = t0.ActivityPlanKey
  LEFT JOIN lu_WeekPattern t4 ON t4.WeekPatternKey = t0.WeekPatternKey
  LEFT JOIN lu_WeekDays t5 ON t5.WeekDayKey = t4.WeekDayKey
GO
CREATE VIEW ActivEvent_Plan_Info AS SELECT t0.ActivityEventKey, t2.ActivityPlanTitle AS [Plan Title] FROM ActivityEvents t0
  LEFT JOIN ActivityPlanTiming t1 ON t1.ActivityPlanTimingKey = t0.ActivityPlanTimingKey
  LEFT JOIN ActivityPlans t2 ON t2.ActivityPlanKey = t1.ActivityPlanKey
GO
CREATE VIEW ActivEvent_Status AS SELECT t0.EvenStatusKey, t0.EventStatusDesc FROM lu_EventStatus t0
GO
CREATE VIEW ActivEvent_Sum_Time AS SELECT t0.ActivityEventKey, SUM(d.Duration) AS Minutes, SUM(d.Duration / 60.0) AS Hours FROM ActivityEvents t0
  LEFT JOIN ActivityEventActivities a ON a.ActivityEventKey = t0.ActivityEventKey
  LEFT JOIN ActivityEventDuration d ON d.ActivityEventActivityKey = a.ActivityEventActivityKey
  GROUP BY t0.ActivityEventKey
GO
CREATE VIEW ActivEvent_Vigor AS SELECT t0.ActivityPlanEnergyKey, t1.ActivityEventActivityKey, t0.ActivityPlanActivityKey AS ActivityPlanActivitykey, t3.VigorDesc, t3.METLevel FROM ActivityPlanEnergy t0
  LEFT JOIN ActivityEventActivities t1 ON t1.ActivityPlanActivityKey = t0.ActivityPlanActivityKey
  LEFT JOIN ActivityEnergy t2 ON t2.ActivityEnergyKey = t0.ActivityEnergyKey
  LEFT JOIN Activ_Vigor t3 ON t3.VigorKey = t2.VigorKey
GO
CREATE VIEW CondEvent_Athlete_Info AS SELECT t0.TestGroupSubjectKey, t0.AthleteKey, t1.AthleteName, t2.TestGroupName, t0.StartDate AS [Group Start Date], t3.StudyName FROM TestGroupSubjects t0
  LEFT JOIN Athletes t1 ON t1.AthleteKey = t0.AthleteKey
  LEFT JOIN StudyTestGroups t2 ON t2.StudyTestGroupKey = t0.StudyTestGroupKey
  LEFT JOIN Studies t3 ON t3.StudyKey = t0.StudyKey
GO
CREATE VIEW CondEvent_EventInfo AS SELECT t0.ConditionEventKey, t2.ConditionPlanName AS [Event Plan Desc] FROM ConditionEvents t0
  LEFT JOIN ConditionPlanDays t1 ON t1.ConditionPlanDayKey = t0.ConditionPlanDayKey
  LEFT JOIN ConditionPlans t2 ON t2.ConditionPlanKey = t1.ConditionPlanKey
GO
CREATE VIEW CondEvent_FitnessScore AS SELECT t3.AthleteKey, t0.ConditionEventKey, t4.ConditionPlanKey, t5.ConditionPlanName, t6.AthleteName, MIN(t0.EventDate) AS [Date From], MAX(t0.EventDate) AS [Date To], SUM(sc.ActualTestScore) AS [Fitness Score] FROM ConditionEvents t0
  LEFT JOIN ConditionEventTiming et ON et.ConditionEventKey = t0.ConditionEventKey
  LEFT JOIN ConditionEventScore sc ON sc.ConditionEventTimingKey = et.ConditionEventTimingKey
  LEFT JOIN TestGroupSubjects t3 ON t3.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN ConditionPlanDays t4 ON t4.ConditionPlanDayKey = t0.ConditionPlanDayKey
  LEFT JOIN ConditionPlans t5 ON t5.ConditionPlanKey = t4.ConditionPlanKey
  LEFT JOIN Athletes t6 ON t6.AthleteKey = t3.AthleteKey
  GROUP BY t3.AthleteKey, t0.ConditionEventKey, t4.ConditionPlanKey, t5.ConditionPlanName, t6.AthleteName
GO
CREATE VIEW CondEvent_PlanDay AS SELECT t0.ConditionPlanDayKey, ap.AthleteKey, t0.DayNbr, t2.ConditionPlanName AS [Plan Day], t2.ConditionPlanName FROM ConditionPlanDays t0
  LEFT JOIN AthleteConditionPlans ap ON ap.ConditionPlanKey = t0.ConditionPlanKey
  LEFT JOIN ConditionPlans t2 ON t2.ConditionPlanKey = t0.ConditionPlanKey
GO
CREATE VIEW CondEvent_PlanTests AS SELECT t0.ConditionPlanTestKey, t1.ConditionEventTimingKey, t0.ConditionPlanTimingKey, t4.ConditionPlanName, t3.DayNbr, t5.ConditionTimingDesc, t6.FitTestDesc AS [Fitness Test] FROM ConditionPlanTests t0
  LEFT JOIN ConditionEventTiming t1 ON t1.ConditionPlanTimingKey = t0.ConditionPlanTimingKey
  LEFT JOIN ConditionPlanTiming t2 ON t2.ConditionPlanTimingKey = t0.ConditionPlanTimingKey
  LEFT JOIN ConditionPlanDays t3 ON t3.ConditionPlanDayKey = t2.ConditionPlanDayKey
  LEFT JOIN ConditionPlans t4 ON t4.ConditionPlanKey = t3.ConditionPlanKey
  LEFT JOIN ConditionTiming t5 ON t5.ConditionTimingKey = t2.ConditionTimingKey
  LEFT JOIN FitTests t6 ON t6.FitTestKey = t0.FitTestKey
GO
CREATE VIEW CondEvent_PlanTiming AS SELECT t0.ConditionPlanTimingKey, t1.ConditionEventKey, t0.ConditionPlanDayKey, t2.DayNbr, t3.ConditionTimingDesc AS [Plan Timing], t3.ConditionTimingDesc FROM ConditionPlanTiming t0
  LEFT JOIN ConditionEvents t1 ON t1.ConditionPlanDayKey = t0.ConditionPlanDayKey
  LEFT JOIN ConditionPlanDays t2 ON t2.ConditionPlanDayKey = t0.ConditionPlanDayKey
  LEFT JOIN ConditionTiming t3 ON t3.ConditionTimingKey = t0.ConditionTimingKey
GO
CREATE VIEW CondEvent_Status AS SELECT t0.EvenStatusKey, t0.EventStatusDesc FROM lu_EventStatus t0
GO
CREATE VIEW CondEvent_Timing_info AS SELECT t0.ConditionEventTimingKey, t3.ConditionPlanName, t2.DayNbr, t4.EventDate, t5.ConditionTimingDesc, t5.ConditionTimingDesc AS [Timing Info] FROM ConditionEventTiming t0
  LEFT JOIN ConditionPlanTiming t1 ON t1.ConditionPlanTimingKey = t0.ConditionPlanTimingKey
  LEFT JOIN ConditionPlanDays t2 ON t2.ConditionPlanDayKey = t1.ConditionPlanDayKey
  LEFT JOIN ConditionPlans t3 ON t3.ConditionPlanKey = t2.ConditionPlanKey
  LEFT JOIN ConditionEvents t4 ON t4.ConditionEventKey = t0.ConditionEventKey
  LEFT JOIN ConditionTiming t5 ON t5.ConditionTimingKey = t1.ConditionTimingKey
GO
CREATE VIEW CondPlan_Pattern AS SELECT t0.WeekPatternKey, t1.ConditionPlanKey, t0.WeekFrequencyKey, t2.WeekFrequencyDesc, t3.WeekDayDesc, t0.WeekDesc, t0.WeekDesc AS [Pattern Desc] FROM lu_WeekPattern t0
  LEFT JOIN ConditionPlans t1 ON t1.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekFrequency t2 ON t2.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekDays t3 ON t3.WeekDayKey = t0.WeekDayKey
GO
CREATE VIEW CondPlan_PlanTiming_Info AS SELECT t0.ConditionPlanTimingKey, t2.ConditionPlanName, t1.DayNbr, t3.ConditionTimingDesc, t3.ConditionTimingDesc AS [Plan Timing] FROM ConditionPlanTiming t0
  LEFT JOIN ConditionPlanDays t1 ON t1.ConditionPlanDayKey = t0.ConditionPlanDayKey
  LEFT JOIN ConditionPlans t2 ON t2.ConditionPlanKey = t1.ConditionPlanKey
  LEFT JOIN ConditionTiming t3 ON t3.ConditionTimingKey = t0.ConditionTimingKey
GO
CREATE VIEW CondPlan_PlandayInfo AS SELECT t0.ConditionPlanDayKey, t1.ConditionPlanName AS [Plan Day] FROM ConditionPlanDays t0
  LEFT JOIN ConditionPlans t1 ON t1.ConditionPlanKey = t0.ConditionPlanKey
GO
CREATE VIEW CondPlan_Timing AS SELECT t0.ConditionTimingKey, t0.ConditionTimingDesc FROM ConditionTiming t0
GO
CREATE VIEW CondPlan_UOMclass AS SELECT t0.UOMClassKey, t0.UOMClassDesc FROM UOMClasses t0
GO
CREATE VIEW CondPlan_WeekFrequency AS SELECT t0.WeekFrequencyKey, t0.WeekFrequencyDesc FROM lu_WeekFrequency t0
GO
CREATE VIEW CondTest_AgeFrom AS SELECT t0.AgeRangeKey, t0.Age AS [From Age] FROM lu_AgeRanges t0
GO
CREATE VIEW CondTest_AgeTo AS SELECT t0.AgeRangeKey, t0.Age AS [To Age] FROM lu_AgeRanges t0
GO
CREATE VIEW CondTest_Conditions AS SELECT t0.ConditionKey, t0.ConditionDesc FROM Conditions t0
GO
CREATE VIEW CondTest_Plan_Info AS SELECT t0.ConditionPlanTimingKey, t2.ConditionPlanName, t1.DayNbr, t3.ConditionTimingDesc FROM ConditionPlanTiming t0
  LEFT JOIN ConditionPlanDays t1 ON t1.ConditionPlanDayKey = t0.ConditionPlanDayKey
  LEFT JOIN ConditionPlans t2 ON t2.ConditionPlanKey = t1.ConditionPlanKey
  LEFT JOIN ConditionTiming t3 ON t3.ConditionTimingKey = t0.ConditionTimingKey
GO
CREATE VIEW CondTest_Resources AS SELECT t0.ResourceKey, t0.ResourceDesc, t1.ResourceTypeDesc FROM Resources t0
  LEFT JOIN Resource_types_info t1 ON t1.ResourceTypeKey = t0.ResourceTypeKey
GO
CREATE VIEW CondTest_Sexes AS SELECT t0.SexKey AS Sexkey, t0.SexDesc FROM lu_Sexes t0
GO
CREATE VIEW CondTest_UOMclass AS SELECT t0.UOMClassKey, t0.UOMClassDesc FROM UOMClasses t0
GO
CREATE VIEW CondTest_UOMmetrics AS SELECT t0.UOMmetricKey, t1.UOMDesc, t0.UOMClassKey, t2.UOMClassDesc, t1.UOMDesc AS [UOM Metric] FROM UOMmetrics t0
  LEFT JOIN UOM t1 ON t1.UOMKey = t0.UOMKey
  LEFT JOIN UOMClasses t2 ON t2.UOMClassKey = t0.UOMClassKey
GO
CREATE VIEW CondPlan_Athletes AS SELECT t0.AthleteKey, t0.AthleteName, t0.UOMClassKey FROM Athletes t0
GO
CREATE VIEW CondPlan_FitTests AS SELECT t0.FitTestKey, m.UOMClassKey, p.ConditionPlanKey, t0.FitTestDesc FROM FitTests t0
  LEFT JOIN FitTestUOMmetrics fm ON fm.FitTestKey = t0.FitTestKey
  LEFT JOIN UOMmetrics m ON m.UOMmetricKey = fm.UOMmetricKey
  LEFT JOIN ConditionPlans p ON p.UOMClassKey = m.UOMClassKey
GO
CREATE VIEW RecupEvent_Athlete_Info AS SELECT t0.TestGroupSubjectKey, t1.AthleteName, t2.TestGroupName, t0.StartDate AS [Group Start Date], t3.StudyName, t0.AthleteKey FROM TestGroupSubjects t0
  LEFT JOIN Athletes t1 ON t1.AthleteKey = t0.AthleteKey
  LEFT JOIN StudyTestGroups t2 ON t2.StudyTestGroupKey = t0.StudyTestGroupKey
  LEFT JOIN Studies t3 ON t3.StudyKey = t0.StudyKey
GO
CREATE VIEW RecupEvent_graph AS SELECT t0.RecupEventKey, t4.AthleteName, t0.EventDate, AVG(1.0 * ts.ScoreKey) AS Avg_score FROM RecupEvents t0
  LEFT JOIN RecupEventScores es ON es.RecupEventKey = t0.RecupEventKey
  LEFT JOIN RecupTypeScores ts ON ts.RecupTypeScoreKey = es.RecupTypeScoreKey
  LEFT JOIN TestGroupSubjects t3 ON t3.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN Athletes t4 ON t4.AthleteKey = t3.AthleteKey
  GROUP BY t0.RecupEventKey, t4.AthleteName, t0.EventDate
GO
CREATE VIEW RecupEvent_Score AS SELECT t1.RecupEventTypeKey, t0.RecupTypeScoreKey, t0.RecupTypeScoreDesc FROM RecupTypeScores t0
  LEFT JOIN RecupEventTypes t1 ON t1.RecupTypeKey = t0.RecupTypeKey
GO
CREATE VIEW Recupevent_status AS SELECT t0.EvenStatusKey, t0.EventStatusDesc FROM lu_EventStatus t0
GO
CREATE VIEW RecupEvent_TypeInfo AS SELECT t0.RecupEventTypeKey, t1.RecupTypeDesc FROM RecupEventTypes t0
  LEFT JOIN RecupType t1 ON t1.RecupTypeKey = t0.RecupTypeKey
GO
CREATE VIEW RecupEvent_Types AS SELECT t0.RecupTypeKey, t0.RecupTypeDesc FROM RecupType t0
GO
CREATE VIEW RecupSetup_Scores AS SELECT t0.ScoreKey, t0.ScoreDesc FROM lu_score t0
GO
CREATE VIEW MealPlan_Athletes AS SELECT t0.AthleteKey, t0.AthleteName FROM Athletes t0
GO
CREATE VIEW ReadEvent_Calc_Hunger AS SELECT t2.AthleteKey, t0.EventDate, t3.AthleteName, AVG(1.0 * mt.HungerBeforeKey) AS [Hunger Before], AVG(1.0 * mt.HungerAfterKey) AS [Hunger After] FROM MealEvents t0
  LEFT JOIN MealEventTiming mt ON mt.MealEventKey = t0.MealEventKey
  LEFT JOIN TestGroupSubjects t2 ON t2.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN Athletes t3 ON t3.AthleteKey = t2.AthleteKey
  GROUP BY t2.AthleteKey, t0.EventDate, t3.AthleteName
GO
CREATE VIEW ShopList_ItemCost AS SELECT t0.ShoppingItemKey, MAX(ei.UnitPrice) AS [Max Price] FROM ShoppingItems t0
  LEFT JOIN ShoppingListItems li ON li.ShoppingItemKey = t0.ShoppingItemKey
  LEFT JOIN ShoppingListVendors lv ON lv.ShoppingListItemKey = li.ShoppingListItemKey
  LEFT JOIN ShoppingEventItems ei ON ei.ShoppingListVendorKey = lv.ShoppingListVendorKey
  GROUP BY t0.ShoppingItemKey
GO
CREATE VIEW Recip_Cost AS SELECT t0.RecipeKey, SUM(ri.Amount * ic.[Max Price]) AS [Recipe Cost], SUM(ri.Amount * ic.[Max Price] / t0.FeedsQty) AS [Portion Cost] FROM Recipes t0
  LEFT JOIN RecipeIngredients ri ON ri.RecipeKey = t0.RecipeKey
  LEFT JOIN IngredientCookMethods icm ON icm.IngredientCookMethodKey = ri.IngredientCookMethodKey
  LEFT JOIN ShoppingItems si ON si.IngredientKey = icm.IngredientKey
  LEFT JOIN ShopList_ItemCost ic ON ic.ShoppingItemKey = si.ShoppingItemKey
  GROUP BY t0.RecipeKey
GO
CREATE VIEW MealEvent_Cost AS SELECT t0.MealEventKey, t0.EventDate, SUM(mi.Portions * rc.[Portion Cost]) AS [Meal Event Cost] FROM MealEvents t0
  LEFT JOIN MealEventTiming mt ON mt.MealEventKey = t0.MealEventKey
  LEFT JOIN MealIntake mi ON mi.MealEventTimingkey = mt.MealEventTimingKey
  LEFT JOIN MealPlanRecipes pr ON pr.MealPlanRecipeKey = mi.MealPlanRecipeKey
  LEFT JOIN Recip_Cost rc ON rc.RecipeKey = pr.RecipeKey
  GROUP BY t0.MealEventKey, t0.EventDate
GO
CREATE VIEW MealEvent_AthleteCost AS SELECT t0.TestGroupSubjectKey, SUM(c.[Meal Event Cost]) AS [Meal Event Cost], t3.AthleteName FROM TestGroupSubjects t0
  LEFT JOIN MealEvents e ON e.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN MealEvent_Cost c ON c.MealEventKey = e.MealEventKey
  LEFT JOIN Athletes t3 ON t3.AthleteKey = t0.AthleteKey
  GROUP BY t0.TestGroupSubjectKey, t3.AthleteName
GO
CREATE VIEW MealEvent_Blood_020_ComplyDesc AS SELECT s.AthleteKey, t0.MealEventKey, a.BloodTypeKey, c.ComplianceKey, b.BloodTypeDesc, c.ComplianceDesc, t0.EventDate, a.AthleteName, AVG(1.0 * c.ComplianceLevel) AS Comply_Level_Reading FROM MealEvents t0
  LEFT JOIN TestGroupSubjects s ON s.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN Athletes a ON a.AthleteKey = s.AthleteKey
  LEFT JOIN MealEventTiming mt ON mt.MealEventKey = t0.MealEventKey
  LEFT JOIN MealIntake mi ON mi.MealEventTimingkey = mt.MealEventTimingKey
  LEFT JOIN MealPlanRecipes pr ON pr.MealPlanRecipeKey = mi.MealPlanRecipeKey
  LEFT JOIN RecipeIngredients ri ON ri.RecipeKey = pr.RecipeKey
  LEFT JOIN IngredientCookMethods icm ON icm.IngredientCookMethodKey = ri.IngredientCookMethodKey
  LEFT JOIN Ingredients i ON i.IngredientKey = icm.IngredientKey
  LEFT JOIN NutrientBloodTypes nb ON nb.NutrientKey = i.NutrientKey AND nb.BloodTypeKey = a.BloodTypeKey
  LEFT JOIN Nutr_Compliance c ON c.ComplianceKey = nb.ComplianceKey
  LEFT JOIN lu_BloodTypes b ON b.BloodTypeKey = a.BloodTypeKey
  GROUP BY s.AthleteKey, t0.MealEventKey, a.BloodTypeKey, c.ComplianceKey, b.BloodTypeDesc, c.ComplianceDesc, t0.EventDate, a.AthleteName
GO
CREATE VIEW MealEvent_CostChart AS SELECT t0.TestGroupSubjectKey, t0.MealEventKey, c.[Meal Event Cost], t3.AthleteName, t0.EventDate AS [Date From], t0.EventDate AS [Date To] FROM MealEvents t0
  LEFT JOIN MealEvent_Cost c ON c.MealEventKey = t0.MealEventKey
  LEFT JOIN TestGroupSubjects t2 ON t2.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN Athletes t3 ON t3.AthleteKey = t2.AthleteKey
GO
CREATE VIEW Recip_FactValues AS SELECT t0.RecipeKey, f.FactKey, fa.FactDesc, SUM(ri.Amount * f.FactAmount) AS SumFactValue, SUM(ri.Amount * f.FactAmount * 100 / fa.DailyMaxValue) AS SumDailyPercent, u.UOMDesc AS FactUOMDesc FROM Recipes t0
  LEFT JOIN RecipeIngredients ri ON ri.RecipeKey = t0.RecipeKey
  LEFT JOIN IngredientCookMethods icm ON icm.IngredientCookMethodKey = ri.IngredientCookMethodKey
  LEFT JOIN IngredientFacts f ON f.IngredientCookMethodKey = ri.IngredientCookMethodKey
  LEFT JOIN Facts fa ON fa.FactKey = f.FactKey
  LEFT JOIN UOM u ON u.UOMKey = fa.FactUOMKey
  WHERE f.FactKey IS NOT NULL
  GROUP BY t0.RecipeKey, f.FactKey, fa.FactDesc, u.UOMDesc
GO
CREATE VIEW MealEvent_Graph_Facts AS SELECT t0.MealEventKey, rf.FactKey, t7.AthleteName, t0.EventDate, rf.FactDesc, fa.DisplaySeq, rf.FactUOMDesc, SUM(mi.Portions * rf.SumFactValue) AS SumFactValue, SUM(mi.Portions * rf.SumDailyPercent) AS SumDailyPercent FROM MealEvents t0
  LEFT JOIN MealEventTiming mt ON mt.MealEventKey = t0.MealEventKey
  LEFT JOIN MealIntake mi ON mi.MealEventTimingkey = mt.MealEventTimingKey
  LEFT JOIN MealPlanRecipes pr ON pr.MealPlanRecipeKey = mi.MealPlanRecipeKey
  LEFT JOIN Recip_FactValues rf ON rf.RecipeKey = pr.RecipeKey
  LEFT JOIN Facts fa ON fa.FactKey = rf.FactKey
  LEFT JOIN TestGroupSubjects t6 ON t6.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN Athletes t7 ON t7.AthleteKey = t6.AthleteKey
  GROUP BY t0.MealEventKey, rf.FactKey, t7.AthleteName, t0.EventDate, rf.FactDesc, fa.DisplaySeq, rf.FactUOMDesc
GO
CREATE VIEW MealEvent_PlanDesc AS SELECT t0.MealEventKey, t0.MealPlanDayKey, t2.MealPlanDesc AS Mealplan_desc FROM MealEvents t0
  LEFT JOIN MealPlanDays t1 ON t1.MealPlanDayKey = t0.MealPlanDayKey
  LEFT JOIN MealPlans t2 ON t2.MealPlanKey = t1.MealPlanKey
GO
CREATE VIEW Recip_Portion_Weight_Grams AS SELECT t0.RecipeKey, SUM(ri.Amount * icm.SizeGrams / t0.FeedsQty) AS PortionWeight FROM Recipes t0
  LEFT JOIN RecipeIngredients ri ON ri.RecipeKey = t0.RecipeKey
  LEFT JOIN IngredientCookMethods icm ON icm.IngredientCookMethodKey = ri.IngredientCookMethodKey
  GROUP BY t0.RecipeKey
GO
CREATE VIEW MealEvent_Recipe AS SELECT t0.MealPlanRecipeKey, t0.MealEventTimingkey AS MealEventTimingKey, t3.RecipeName AS [Food Item Name], pw.PortionWeight FROM MealIntake t0
  LEFT JOIN MealPlanRecipes pr ON pr.MealPlanRecipeKey = t0.MealPlanRecipeKey
  LEFT JOIN Recip_Portion_Weight_Grams pw ON pw.RecipeKey = pr.RecipeKey
  LEFT JOIN Recipes t3 ON t3.RecipeKey = pr.RecipeKey
GO
CREATE VIEW MealEvent_TimingDesc AS SELECT t0.MealEventTimingKey, t0.MealPlanTimingKey, t2.TimingDesc AS [Timing Desc] FROM MealEventTiming t0
  LEFT JOIN MealPlanTiming t1 ON t1.MealPlanTimingKey = t0.MealPlanTimingKey
  LEFT JOIN lu_MealTiming t2 ON t2.MealTimingKey = t1.MealTimingKey
GO
CREATE VIEW MealEvent_Timing AS SELECT t0.MealPlanTimingKey, t0.MealPlanDayKey, t1.MealEventKey, t0.MealTimingKey, t2.DayNumber, t3.MealPlanName, t4.TimingDesc, t4.TimingDesc AS [Timing Description] FROM MealPlanTiming t0
  LEFT JOIN MealEvents t1 ON t1.MealPlanDayKey = t0.MealPlanDayKey
  LEFT JOIN MealPlanDays t2 ON t2.MealPlanDayKey = t0.MealPlanDayKey
  LEFT JOIN MealPlans t3 ON t3.MealPlanKey = t2.MealPlanKey
  LEFT JOIN lu_MealTiming t4 ON t4.MealTimingKey = t0.MealTimingKey
GO
CREATE VIEW MealEvent_day AS SELECT t0.MealPlanDayKey, t2.MealPlanName AS [Plan Day], ap.AthleteKey FROM MealPlanDays t0
  LEFT JOIN AthleteMealPlans ap ON ap.MealPlanKey = t0.MealPlanKey
  LEFT JOIN MealPlans t2 ON t2.MealPlanKey = t0.MealPlanKey
GO
CREATE VIEW MealEvent_hungerlevels AS SELECT t0.HungerLevelKey, t0.HungerLevelDesc FROM lu_HungerLevels t0
GO
CREATE VIEW MealEvent_status AS SELECT t0.EvenStatusKey, t0.EventStatusDesc FROM lu_EventStatus t0
GO
CREATE VIEW MealPlan_Blood_020_ComplyDesc AS SELECT DISTINCT t0.MealPlanDayKey, nb.ComplianceKey, nb.BloodTypeKey, t7.BloodTypeDesc, t8.ComplianceDesc FROM MealPlanDays t0
  LEFT JOIN MealPlanTiming pt ON pt.MealPlanDayKey = t0.MealPlanDayKey
  LEFT JOIN MealPlanRecipes pr ON pr.MealPlanTimingKey = pt.MealPlanTimingKey
  LEFT JOIN RecipeIngredients ri ON ri.RecipeKey = pr.RecipeKey
  LEFT JOIN IngredientCookMethods icm ON icm.IngredientCookMethodKey = ri.IngredientCookMethodKey
  LEFT JOIN Ingredients i ON i.IngredientKey = icm.IngredientKey
  LEFT JOIN NutrientBloodTypes nb ON nb.NutrientKey = i.NutrientKey
  LEFT JOIN lu_BloodTypes t7 ON t7.BloodTypeKey = nb.BloodTypeKey
  LEFT JOIN Nutr_Compliance t8 ON t8.ComplianceKey = nb.ComplianceKey
  WHERE nb.NutrientBloodTypeKey IS NOT NULL
GO
CREATE VIEW MealPlan_DailyCost AS SELECT t0.MealPlanDayKey, SUM(pr.Servings * rc.[Portion Cost]) AS [Meal Daily Cost], t0.DayNumber, t5.WeekDayDesc FROM MealPlanDays t0
  LEFT JOIN MealPlanTiming pt ON pt.MealPlanDayKey = t0.MealPlanDayKey
  LEFT JOIN MealPlanRecipes pr ON pr.MealPlanTimingKey = pt.MealPlanTimingKey
  LEFT JOIN Recip_Cost rc ON rc.RecipeKey = pr.RecipeKey
  LEFT JOIN lu_WeekPattern t4 ON t4.WeekPatternKey = t0.WeekPatternKey
  LEFT JOIN lu_WeekDays t5 ON t5.WeekDayKey = t4.WeekDayKey
  GROUP BY t0.MealPlanDayKey, t0.DayNumber, t5.WeekDayDesc
GO
CREATE VIEW MealPlan_Pattern AS SELECT t0.WeekPatternKey, t1.MealPlanKey, t0.WeekFrequencyKey, t2.WeekFrequencyDesc, t3.WeekDayDesc, t0.WeekDesc, t0.WeekDesc AS [Pattern Desc] FROM lu_WeekPattern t0
  LEFT JOIN MealPlans t1 ON t1.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekFrequency t2 ON t2.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekDays t3 ON t3.WeekDayKey = t0.WeekDayKey
GO
CREATE VIEW MealPlan_PlanCost AS SELECT t0.MealPlanKey, t0.MealPlanName, SUM(dc.[Meal Daily Cost]) AS [Meal Plan Cost] FROM MealPlans t0
  LEFT JOIN MealPlanDays d ON d.MealPlanKey = t0.MealPlanKey
  LEFT JOIN MealPlan_DailyCost dc ON dc.MealPlanDayKey = d.MealPlanDayKey
  GROUP BY t0.MealPlanKey, t0.MealPlanName
GO
CREATE VIEW MealPlan_Timing_Info AS SELECT t0.MealPlanTimingKey, t1.TimingDesc FROM MealPlanTiming t0
  LEFT JOIN lu_MealTiming t1 ON t1.MealTimingKey = t0.MealTimingKey
GO
CREATE VIEW MealPlan_WeekDays AS SELECT t0.WeekDayKey, t0.WeekDayDesc FROM lu_WeekDays t0
GO
CREATE VIEW MealPlan_WeekFrequency AS SELECT t0.WeekFrequencyKey, t0.WeekFrequencyDesc FROM lu_WeekFrequency t0
GO
CREATE VIEW Meal_Athlete_Info AS SELECT t0.TestGroupSubjectKey, t1.AthleteName, t2.TestGroupName, t0.StartDate AS [Group Start Date], t0.AthleteKey FROM TestGroupSubjects t0
  LEFT JOIN Athletes t1 ON t1.AthleteKey = t0.AthleteKey
  LEFT JOIN StudyTestGroups t2 ON t2.StudyTestGroupKey = t0.StudyTestGroupKey
GO
CREATE VIEW Meal_recipes AS SELECT t0.RecipeKey, t0.RecipeName, t1.RecipeCategoryDesc, t2.RecipeTypeDesc, t3.RecipeClassDesc, t4.MealTypeDesc, t0.RecipeName AS Recipe FROM Recipes t0
  LEFT JOIN RecipeCategories t1 ON t1.RecipeCategoryKey = t0.RecipeCategoryKey
  LEFT JOIN RecipeTypes t2 ON t2.RecipeTypeKey = t1.RecipeTypeKey
  LEFT JOIN RecipeClasses t3 ON t3.RecipeClassKey = t2.RecipeClassKey
  LEFT JOIN Recip_MealTypes t4 ON t4.MealTypeKey = t0.MealTypeKey
GO
CREATE VIEW Meal_timing AS SELECT t0.MealTimingKey, t0.TimingDesc FROM lu_MealTiming t0
GO
CREATE VIEW Mealevent_HungerAfter AS SELECT t0.HungerLevelKey, t0.HungerLevelDesc FROM lu_HungerLevels t0
GO
CREATE VIEW Mealevent_HungerBefore AS SELECT t0.HungerLevelKey, t0.HungerLevelDesc FROM lu_HungerLevels t0
GO
CREATE VIEW Mealplan_day_factvalues AS SELECT t0.MealPlanDayKey, t0.DayNumber, rf.FactUOMDesc, SUM(pr.Servings * rf.SumFactValue) AS Day_SumFactValue, SUM(pr.Servings * rf.SumDailyPercent) AS Day_SumDailyPercent FROM MealPlanDays t0
  LEFT JOIN MealPlanTiming pt ON pt.MealPlanDayKey = t0.MealPlanDayKey
  LEFT JOIN MealPlanRecipes pr ON pr.MealPlanTimingKey = pt.MealPlanTimingKey
  LEFT JOIN Recip_FactValues rf ON rf.RecipeKey = pr.RecipeKey
  GROUP BY t0.MealPlanDayKey, t0.DayNumber, rf.FactUOMDesc
GO
CREATE VIEW NutrientTypes_Info AS SELECT t0.NutritionTypeKey, t1.NutritientGroupDesc, t0.NutrientTypeDesc FROM NutrientTypes t0
  LEFT JOIN NutrientGroups t1 ON t1.NutritientGroupKey = t0.NutrientGroupKey
GO
CREATE VIEW ShopComp_ItemList AS SELECT t0.ShoppingItemKey, t0.ShoppingItemName AS Item FROM ShoppingItems t0
GO
CREATE VIEW ShopComp_List AS SELECT t0.ShoppingListKey, t0.ListName, t0.ListDate FROM ShoppingLists t0
GO
CREATE VIEW ShopEvent_AthleteInfo AS SELECT t0.AthleteKey, t0.AthleteName FROM Athletes t0
GO
CREATE VIEW ShopEvent_EventInfo AS SELECT t0.ShoppingEventKey, t0.ShoppingDate, t2.VendorName, t1.VendorShopName FROM ShoppingEvents t0
  LEFT JOIN VendorShops t1 ON t1.VendorShopKey = t0.VendorShopKey
  LEFT JOIN Vendors t2 ON t2.VendorKey = t1.VendorKey
GO
CREATE VIEW Nutr_Conservation AS SELECT t0.ConservationMethodKey, t0.ConservationMethodDesc FROM lu_ConservationMethods t0
GO
CREATE VIEW Nutr_Container AS SELECT t0.ContainerKey, t0.ContainerDesc FROM Containers t0
GO
CREATE VIEW Nutr_DailyValue AS SELECT t0.IngredientFactKey, t1.FactDesc, t0.FactAmount * 100 / t1.DailyMaxValue AS PercentDailyValue, t1.DailyMaxValue, t0.FactAmount, t0.FactKey, t0.IngredientCookMethodKey FROM IngredientFacts t0
  LEFT JOIN Facts t1 ON t1.FactKey = t0.FactKey
GO
CREATE VIEW Nutr_Elements AS SELECT t0.ElementKey, t0.ElementDesc FROM Elements t0
GO
CREATE VIEW Nutr_FactTypes AS SELECT t0.FactTypeKey, t0.FactTypeDesc FROM lu_facttypes t0
GO
CREATE VIEW Nutr_Facts AS SELECT t0.FactKey, t0.FactDesc, t1.UOMDesc AS FactUOMDesc FROM Facts t0
  LEFT JOIN UOM t1 ON t1.UOMKey = t0.FactUOMKey
GO
CREATE VIEW Nutr_FoodItemInfo AS SELECT t0.IngredientKey, t1.FoodItemTypeDesc, t2.ManufacturerDesc, t3.ConservationMethodDesc, t0.IngredientName FROM Ingredients t0
  LEFT JOIN Nutr_FoodItemTypes t1 ON t1.FoodItemTypeKey = t0.FoodItemTypeKey
  LEFT JOIN Manufacturers t2 ON t2.ManufacturerKey = t0.ManufacturerKey
  LEFT JOIN lu_ConservationMethods t3 ON t3.ConservationMethodKey = t0.ConserveMethodKey
GO
CREATE VIEW Nutr_Ingredient_info AS SELECT t0.IngredientKey, t0.IngredientName AS [Food Item Desc] FROM Ingredients t0
GO
CREATE VIEW Nutr_Ingredients AS SELECT t0.IngredientKey, t0.IngredientName AS [Ingredient Desc] FROM Ingredients t0
GO
CREATE VIEW Nutr_Manuf AS SELECT t0.ManufacturerKey, t0.ManufacturerDesc FROM Manufacturers t0
GO
CREATE VIEW Nutr_NutrInfo AS SELECT t0.NutrientKey, t0.NutrientDesc AS Nutrient FROM Nutrients t0
GO
CREATE VIEW Nutr_Preparation AS SELECT t0.PreparationMethodKey, t0.PreparationMethodDesc FROM lu_PreparationMethods t0
GO
CREATE VIEW Nutr_Types AS SELECT t0.NutritionTypeKey, t1.NutritientGroupDesc, t0.NutrientTypeDesc, t0.NutrientTypeDesc AS [Type Desc] FROM NutrientTypes t0
  LEFT JOIN NutrientGroups t1 ON t1.NutritientGroupKey = t0.NutrientGroupKey
GO
CREATE VIEW Nutr_UOMserving AS SELECT t0.UOMKey, t0.UOMDesc FROM UOM t0
  WHERE t0.ServingFlag = 1
GO
CREATE VIEW Nutr_bloodtypes AS SELECT t0.BloodTypeKey, t0.BloodTypeDesc FROM lu_BloodTypes t0
GO
CREATE VIEW Nutr_dfltStorageLoc AS SELECT t0.StorageLocationKey, t0.StorageLocationDesc FROM StorageLocations t0
GO
CREATE VIEW Nutr_fooditemIngred_lu AS SELECT t0.IngredientCookMethodKey, t1.IngredientName AS [Ingredient Name], t2.FoodItemTypeDesc AS [Food Item], t3.ConservationMethodDesc AS Conservation, t4.CookMethodDesc AS Cooked, t5.FoodProcessingDesc AS Processed, t0.Size, t6.UOMDesc AS UOM, t0.SizeGrams AS Grams, t7.ManufacturerDesc AS Manufacturer FROM IngredientCookMethods t0
  LEFT JOIN Ingredients t1 ON t1.IngredientKey = t0.IngredientKey
  LEFT JOIN Nutr_FoodItemTypes t2 ON t2.FoodItemTypeKey = t1.FoodItemTypeKey
  LEFT JOIN lu_ConservationMethods t3 ON t3.ConservationMethodKey = t1.ConserveMethodKey
  LEFT JOIN Nutr_Cook t4 ON t4.CookMethodKey = t0.CookMethodKey
  LEFT JOIN Nutr_FoodProcess t5 ON t5.FoodProcessingKey = t0.FoodProcessingKey
  LEFT JOIN UOM t6 ON t6.UOMKey = t0.SizeUOMKey
  LEFT JOIN Manufacturers t7 ON t7.ManufacturerKey = t1.ManufacturerKey
GO
CREATE VIEW Nutr_fooditems AS SELECT t0.IngredientKey, t2.CookMethodDesc, t3.NutrientDesc, t4.ConservationMethodDesc, t0.IngredientName AS [Food Item Desc], t5.NutrientTypeDesc FROM Ingredients t0
  LEFT JOIN IngredientCookMethods icm ON icm.IngredientKey = t0.IngredientKey
  LEFT JOIN Nutr_Cook t2 ON t2.CookMethodKey = icm.CookMethodKey
  LEFT JOIN Nutrients t3 ON t3.NutrientKey = t0.NutrientKey
  LEFT JOIN lu_ConservationMethods t4 ON t4.ConservationMethodKey = t0.ConserveMethodKey
  LEFT JOIN NutrientTypes t5 ON t5.NutritionTypeKey = t3.NutrientTypeKey
GO
CREATE VIEW ShopEvent_GroceryCosts AS SELECT t0.ShoppingEventKey, SUM(ei.UnitPrice * ei.BoughtQty) AS [Grocery List Cost] FROM ShoppingEvents t0
  LEFT JOIN ShoppingEventItems ei ON ei.ShoppingEventKey = t0.ShoppingEventKey
  GROUP BY t0.ShoppingEventKey
GO
CREATE VIEW ShopEvent_ItemListInfo AS SELECT t0.ShoppingEventItemKey, t3.ShoppingItemName AS Item FROM ShoppingEventItems t0
  LEFT JOIN ShoppingListVendors t1 ON t1.ShoppingListVendorKey = t0.ShoppingListVendorKey
  LEFT JOIN ShoppingListItems t2 ON t2.ShoppingListItemKey = t1.ShoppingListItemKey
  LEFT JOIN ShoppingItems t3 ON t3.ShoppingItemKey = t2.ShoppingItemKey
GO
CREATE VIEW ShopEvent_ItemList AS SELECT t0.ShoppingListVendorKey, e.ShoppingEventKey, t0.VendorShopKey, t3.ShoppingItemName AS Item, t5.ConservationMethodDesc AS Conservation, t4.IngredientName AS [Item Name], t6.ManufacturerDesc AS Manufacturer, t7.ContainerDesc AS Container, t8.ServingSize, t3.ContainerServings AS Contents, t9.UOMDesc AS UOM, t0.ShoppingListItemKey, li.ShoppingListKey FROM ShoppingListVendors t0
  LEFT JOIN ShoppingListItems li ON li.ShoppingListItemKey = t0.ShoppingListItemKey
  LEFT JOIN ShoppingEvents e ON e.ShoppingListKey = li.ShoppingListKey AND e.VendorShopKey = t0.VendorShopKey
  LEFT JOIN ShoppingItems t3 ON t3.ShoppingItemKey = li.ShoppingItemKey
  LEFT JOIN Ingredients t4 ON t4.IngredientKey = t3.IngredientKey
  LEFT JOIN lu_ConservationMethods t5 ON t5.ConservationMethodKey = t4.ConserveMethodKey
  LEFT JOIN Manufacturers t6 ON t6.ManufacturerKey = t4.ManufacturerKey
  LEFT JOIN Containers t7 ON t7.ContainerKey = t3.ContainerKey
  LEFT JOIN Supplements t8 ON t8.SupplementKey = t3.SupplementKey
  LEFT JOIN UOM t9 ON t9.UOMKey = t8.ServingSizeUOMkey
GO
CREATE VIEW ShopEvent_ShopList AS SELECT DISTINCT t0.ShoppingListKey, lv.VendorShopKey, t0.ListName FROM ShoppingLists t0
  LEFT JOIN ShoppingListItems li ON li.ShoppingListKey = t0.ShoppingListKey
  LEFT JOIN ShoppingListVendors lv ON lv.ShoppingListItemKey = li.ShoppingListItemKey
GO
CREATE VIEW ShopEvent_Shop AS SELECT t0.VendorShopKey, t0.VendorKey, t1.VendorName, t0.VendorShopName, t0.VendorShopName AS [Shop Name] FROM VendorShops t0
  LEFT JOIN Vendors t1 ON t1.VendorKey = t0.VendorKey
GO
CREATE VIEW ShopEvent_Status AS SELECT t0.EvenStatusKey, t0.EventStatusDesc FROM lu_EventStatus t0
GO
CREATE VIEW ShopEvent_StorLoc AS SELECT t0.StorageLocationKey, t0.StorageLocationDesc FROM StorageLocations t0
GO
CREATE VIEW ShopList_EventStatus AS SELECT t0.ShoppingListKey, t0.ShoppingEventKey, t0.ShoppingDate, t2.VendorName, t1.VendorShopName, t0.EventStatus FROM ShoppingEvents t0
  LEFT JOIN VendorShops t1 ON t1.VendorShopKey = t0.VendorShopKey
  LEFT JOIN Vendors t2 ON t2.VendorKey = t1.VendorKey
GO
CREATE VIEW ShopList_FoodItem AS SELECT t0.ShoppingItemKey, t0.IngredientKey, t1.ManufacturerKey, t0.ContainerKey, t1.ConserveMethodKey AS ConservationMethodKey, t1.IngredientName AS RecipeName, t2.ManufacturerDesc, t3.ContainerDesc, t4.ConservationMethodDesc, t1.IngredientName AS [Food Item] FROM ShoppingItems t0
  LEFT JOIN Ingredients t1 ON t1.IngredientKey = t0.IngredientKey
  LEFT JOIN Manufacturers t2 ON t2.ManufacturerKey = t1.ManufacturerKey
  LEFT JOIN Containers t3 ON t3.ContainerKey = t0.ContainerKey
  LEFT JOIN lu_ConservationMethods t4 ON t4.ConservationMethodKey = t1.ConserveMethodKey
GO
CREATE VIEW ShopList_ItemCompare AS SELECT li.ShoppingItemKey, e.VendorShopKey, MAX(e.ShoppingDate) AS [Max Date], t5.VendorName, t4.VendorShopName, MAX(t0.UnitPrice) AS [Max Price] FROM ShoppingEventItems t0
  LEFT JOIN ShoppingListVendors lv ON lv.ShoppingListVendorKey = t0.ShoppingListVendorKey
  LEFT JOIN ShoppingListItems li ON li.ShoppingListItemKey = lv.ShoppingListItemKey
  LEFT JOIN ShoppingEvents e ON e.ShoppingEventKey = t0.ShoppingEventKey
  LEFT JOIN VendorShops t4 ON t4.VendorShopKey = lv.VendorShopKey
  LEFT JOIN Vendors t5 ON t5.VendorKey = t4.VendorKey
  GROUP BY li.ShoppingItemKey, e.VendorShopKey, t5.VendorName, t4.VendorShopName
GO
CREATE VIEW ShopList_ItemListInfo AS SELECT t0.ShoppingListItemKey, t0.ShoppingItemKey, t1.ShoppingItemName AS Item, t0.NeededQty FROM ShoppingListItems t0
  LEFT JOIN ShoppingItems t1 ON t1.ShoppingItemKey = t0.ShoppingItemKey
GO
CREATE VIEW ShopList_ItemList AS SELECT t0.ShoppingItemKey, t0.ShoppingItemName AS Item, t2.ConservationMethodDesc AS Conservation, t1.IngredientName AS [Item Name], t3.ManufacturerDesc AS Manufacturer, t4.ContainerDesc AS Container, t5.ServingSize, t0.ContainerServings AS Contents, t6.UOMDesc AS UOM FROM ShoppingItems t0
  LEFT JOIN Ingredients t1 ON t1.IngredientKey = t0.IngredientKey
  LEFT JOIN lu_ConservationMethods t2 ON t2.ConservationMethodKey = t1.ConserveMethodKey
  LEFT JOIN Manufacturers t3 ON t3.ManufacturerKey = t1.ManufacturerKey
  LEFT JOIN Containers t4 ON t4.ContainerKey = t0.ContainerKey
  LEFT JOIN Supplements t5 ON t5.SupplementKey = t0.SupplementKey
  LEFT JOIN UOM t6 ON t6.UOMKey = t5.ServingSizeUOMkey
GO
CREATE VIEW ShopList_ListCost AS SELECT t0.ShoppingListKey, SUM(li.NeededQty * ic.[Max Price]) AS [Shop List Cost] FROM ShoppingLists t0
  LEFT JOIN ShoppingListItems li ON li.ShoppingListKey = t0.ShoppingListKey
  LEFT JOIN ShopList_ItemCost ic ON ic.ShoppingItemKey = li.ShoppingItemKey
  GROUP BY t0.ShoppingListKey
GO
CREATE VIEW ShopList_ShopName AS SELECT t0.VendorShopKey, t1.VendorName, t0.VendorShopName, t0.VendorShopName AS [Shop Name] FROM VendorShops t0
  LEFT JOIN Vendors t1 ON t1.VendorKey = t0.VendorKey
GO
CREATE VIEW ShopList_Supplements AS SELECT t0.ShoppingItemKey, t1.SupplementName, t2.ManufacturerDesc, t3.ContainerDesc, t1.SupplementName AS [Food Item], t1.ManufacturerKey, t0.ContainerKey FROM ShoppingItems t0
  LEFT JOIN Supplements t1 ON t1.SupplementKey = t0.SupplementKey
  LEFT JOIN Manufacturers t2 ON t2.ManufacturerKey = t1.ManufacturerKey
  LEFT JOIN Containers t3 ON t3.ContainerKey = t0.ContainerKey
GO
CREATE VIEW Vend_Countries AS SELECT t0.CountryKey, t0.CountryDesc FROM Countries t0
GO
CREATE VIEW Vend_States AS SELECT DISTINCT t0.StateKey, vs.VendorKey, t0.CountryKey, t0.StateDesc AS [State Name] FROM States t0
  LEFT JOIN VendorShops vs ON vs.StateKey = t0.StateKey
GO
CREATE VIEW ReadEvent_Athlete_Info AS SELECT t0.TestGroupSubjectKey, t1.AthleteName, t2.TestGroupName, t0.StartDate AS [Group Start Date], t3.StudyName, t0.AthleteKey FROM TestGroupSubjects t0
  LEFT JOIN Athletes t1 ON t1.AthleteKey = t0.AthleteKey
  LEFT JOIN StudyTestGroups t2 ON t2.StudyTestGroupKey = t0.StudyTestGroupKey
  LEFT JOIN Studies t3 ON t3.StudyKey = t0.StudyKey
GO
CREATE VIEW ReadEvent_Calc_BMI AS SELECT t0.TestGroupSubjectKey, t7.AthleteName, t0.ReadingEventDate, MAX(CASE WHEN rt.ReadingTypeDesc = 'Weight' THEN tk.ReadingValue END) / (MAX(CASE WHEN rt.ReadingTypeDesc = 'Height' THEN tk.ReadingValue END) * MAX(CASE WHEN rt.ReadingTypeDesc = 'Height' THEN tk.ReadingValue END)) AS BMI FROM ReadingEvents t0
  LEFT JOIN ReadingEventTiming et ON et.ReadingEventKey = t0.ReadingEventKey
  LEFT JOIN ReadingEventTaken tk ON tk.ReadingEventTimingKey = et.ReadingEventTimingKey
  LEFT JOIN ReadingPlanTypes pt ON pt.ReadingPlanTypeKey = tk.ReadingPlanTypeKey
  LEFT JOIN ReadingTypeUOM tu ON tu.ReadingTypeUOMKey = pt.ReadingTypeUOMKey
  LEFT JOIN ReadingTypes rt ON rt.ReadingTypeKey = tu.ReadingTypeKey
  LEFT JOIN TestGroupSubjects t6 ON t6.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN Athletes t7 ON t7.AthleteKey = t6.AthleteKey
  GROUP BY t0.TestGroupSubjectKey, t7.AthleteName, t0.ReadingEventDate
GO
CREATE VIEW ReadEvent_Calc_Bodyfat AS SELECT t7.AthleteName, t0.ReadingEventDate, AVG(CASE WHEN rt.ReadingTypeDesc = 'Body Fat' THEN tk.ReadingValue END) AS Bodyfat FROM ReadingEvents t0
  LEFT JOIN ReadingEventTiming et ON et.ReadingEventKey = t0.ReadingEventKey
  LEFT JOIN ReadingEventTaken tk ON tk.ReadingEventTimingKey = et.ReadingEventTimingKey
  LEFT JOIN ReadingPlanTypes pt ON pt.ReadingPlanTypeKey = tk.ReadingPlanTypeKey
  LEFT JOIN ReadingTypeUOM tu ON tu.ReadingTypeUOMKey = pt.ReadingTypeUOMKey
  LEFT JOIN ReadingTypes rt ON rt.ReadingTypeKey = tu.ReadingTypeKey
  LEFT JOIN TestGroupSubjects t6 ON t6.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN Athletes t7 ON t7.AthleteKey = t6.AthleteKey
  GROUP BY t7.AthleteName, t0.ReadingEventDate
GO
CREATE VIEW ReadEvent_Chart AS SELECT t0.ReadingEventTakenKey, t4.AthleteName, t5.EventStatusDesc, t7.ReadingPlanName, t9.ReadingTimingDesc, t12.ReadingTypeDesc, t2.ReadingEventDate, t0.ReadingValue FROM ReadingEventTaken t0
  LEFT JOIN ReadingEventTiming t1 ON t1.ReadingEventTimingKey = t0.ReadingEventTimingKey
  LEFT JOIN ReadingEvents t2 ON t2.ReadingEventKey = t1.ReadingEventKey
  LEFT JOIN TestGroupSubjects t3 ON t3.TestGroupSubjectKey = t2.TestGroupSubjectKey
  LEFT JOIN Athletes t4 ON t4.AthleteKey = t3.AthleteKey
  LEFT JOIN lu_EventStatus t5 ON t5.EvenStatusKey = t2.EventStatusKey
  LEFT JOIN ReadingPlanDays t6 ON t6.ReadingPlanDayKey = t2.ReadingPlanDayKey
  LEFT JOIN ReadingPlans t7 ON t7.ReadingPlanKey = t6.ReadingPlanKey
  LEFT JOIN ReadingPlanTiming t8 ON t8.ReadingPlanTimingKey = t1.ReadingPlanTimingKey
  LEFT JOIN ReadPlan_ReadingTiming t9 ON t9.ReadingTimingKey = t8.ReadingTimingKey
  LEFT JOIN ReadingPlanTypes t10 ON t10.ReadingPlanTypeKey = t0.ReadingPlanTypeKey
  LEFT JOIN ReadingTypeUOM t11 ON t11.ReadingTypeUOMKey = t10.ReadingTypeUOMKey
  LEFT JOIN ReadingTypes t12 ON t12.ReadingTypeKey = t11.ReadingTypeKey
GO
CREATE VIEW ReadEvent_Event_Info AS SELECT t0.ReadingEventKey, t2.ReadingPlanName AS [Plan Day Name] FROM ReadingEvents t0
  LEFT JOIN ReadingPlanDays t1 ON t1.ReadingPlanDayKey = t0.ReadingPlanDayKey
  LEFT JOIN ReadingPlans t2 ON t2.ReadingPlanKey = t1.ReadingPlanKey
GO
CREATE VIEW Read_UOMclass AS SELECT t0.UOMClassKey, t0.UOMClassDesc FROM UOMClasses t0
GO
CREATE VIEW Read_UOM AS SELECT t0.UOMmetricKey, t1.UOMDesc, t2.UOMClassDesc, t1.UOMDesc AS Description FROM UOMmetrics t0
  LEFT JOIN UOM t1 ON t1.UOMKey = t0.UOMKey
  LEFT JOIN UOMClasses t2 ON t2.UOMClassKey = t0.UOMClassKey
GO
CREATE VIEW ReadEvent_PlanDay AS SELECT t0.ReadingPlanDayKey, t2.ReadingPlanName, t0.DayNbr, t2.ReadingPlanName AS [Reading Plan Name], ap.AthleteKey FROM ReadingPlanDays t0
  LEFT JOIN AthleteReadingPlans ap ON ap.ReadingPlanKey = t0.ReadingPlanKey
  LEFT JOIN ReadingPlans t2 ON t2.ReadingPlanKey = t0.ReadingPlanKey
GO
CREATE VIEW ReadPlan_Athletes AS SELECT t0.AthleteKey, t0.AthleteName, t0.UOMClassKey FROM Athletes t0
GO
CREATE VIEW ReadPlan_Day_Info AS SELECT t0.ReadingPlanDayKey, t2.WeekDayDesc, t2.WeekDayDesc AS WeekDayTiming FROM ReadingPlanDays t0
  LEFT JOIN lu_WeekPattern t1 ON t1.WeekPatternKey = t0.WeekPatternKey
  LEFT JOIN lu_WeekDays t2 ON t2.WeekDayKey = t1.WeekDayKey
GO
CREATE VIEW ReadPlan_Pattern AS SELECT t0.WeekPatternKey, t1.ReadingPlanKey, t0.WeekFrequencyKey, t2.WeekFrequencyDesc, t3.WeekDayDesc, t0.WeekDesc, t0.WeekDesc AS [Pattern Desc] FROM lu_WeekPattern t0
  LEFT JOIN ReadingPlans t1 ON t1.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekFrequency t2 ON t2.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekDays t3 ON t3.WeekDayKey = t0.WeekDayKey
GO
CREATE VIEW ReadPlan_ReadingTypeUOM AS SELECT p.ReadingPlanKey, t0.ReadingTypeUOMKey, m.UOMClassKey, t3.ReadingTypeDesc, t4.UOMDesc, t5.UOMClassDesc, t6.ReadingClassDesc, t3.ReadingTypeDesc AS [Reading Type UOM] FROM ReadingTypeUOM t0
  LEFT JOIN UOMmetrics m ON m.UOMmetricKey = t0.UOMMetricKey
  LEFT JOIN ReadingPlans p ON p.UOMClassKey = m.UOMClassKey
  LEFT JOIN ReadingTypes t3 ON t3.ReadingTypeKey = t0.ReadingTypeKey
  LEFT JOIN UOM t4 ON t4.UOMKey = m.UOMKey
  LEFT JOIN UOMClasses t5 ON t5.UOMClassKey = m.UOMClassKey
  LEFT JOIN ReadingClasses t6 ON t6.ReadingClassKey = t3.ReadingClassKey
GO
CREATE VIEW ReadPlan_Timing_Info AS SELECT t0.ReadingPlanTimingKey, t1.ReadingTimingDesc, t4.WeekDayDesc, t4.WeekDayDesc AS WeekDayTiming FROM ReadingPlanTiming t0
  LEFT JOIN ReadPlan_ReadingTiming t1 ON t1.ReadingTimingKey = t0.ReadingTimingKey
  LEFT JOIN ReadingPlanDays t2 ON t2.ReadingPlanDayKey = t0.ReadingPlanDayKey
  LEFT JOIN lu_WeekPattern t3 ON t3.WeekPatternKey = t2.WeekPatternKey
  LEFT JOIN lu_WeekDays t4 ON t4.WeekDayKey = t3.WeekDayKey
GO
CREATE VIEW ReadPlan_UOMclass AS SELECT t0.UOMClassKey, t0.UOMClassDesc FROM UOMClasses t0
GO
CREATE VIEW ReadPlan_WeekDays AS SELECT t0.WeekDayKey, t0.WeekDayDesc FROM lu_WeekDays t0
GO
CREATE VIEW ReadPlan_WeekFrequency AS SELECT t0.WeekFrequencyKey, t0.WeekFrequencyDesc FROM lu_WeekFrequency t0
GO
CREATE VIEW ReadEvent_ReadingType AS SELECT t1.ReadingPlanTypeKey, t0.ReadingEventTimingKey, t0.ReadingPlanTimingKey, t2.ReadingPlanDayKey, t0.ReadingEventKey, t4.ReadingPlanName, t3.DayNbr, t6.ReadingTimingDesc, t9.UOMDesc, t10.ReadingTypeDesc, t10.ReadingTypeDesc AS [Reading  Type] FROM ReadingEventTiming t0
  LEFT JOIN ReadingPlanTypes t1 ON t1.ReadingPlanTimingKey = t0.ReadingPlanTimingKey
  LEFT JOIN ReadingEvents t2 ON t2.ReadingEventKey = t0.ReadingEventKey
  LEFT JOIN ReadingPlanDays t3 ON t3.ReadingPlanDayKey = t2.ReadingPlanDayKey
  LEFT JOIN ReadingPlans t4 ON t4.ReadingPlanKey = t3.ReadingPlanKey
  LEFT JOIN ReadingPlanTiming t5 ON t5.ReadingPlanTimingKey = t0.ReadingPlanTimingKey
  LEFT JOIN ReadPlan_ReadingTiming t6 ON t6.ReadingTimingKey = t5.ReadingTimingKey
  LEFT JOIN ReadingTypeUOM t7 ON t7.ReadingTypeUOMKey = t1.ReadingTypeUOMKey
  LEFT JOIN UOMmetrics t8 ON t8.UOMmetricKey = t7.UOMMetricKey
  LEFT JOIN UOM t9 ON t9.UOMKey = t8.UOMKey
  LEFT JOIN ReadingTypes t10 ON t10.ReadingTypeKey = t7.ReadingTypeKey
GO
CREATE VIEW ReadEvent_status AS SELECT t0.EvenStatusKey, t0.EventStatusDesc FROM lu_EventStatus t0
GO
CREATE VIEW ReadEvent_Timing AS SELECT t0.ReadingPlanTimingKey, t1.ReadingEventKey, t0.ReadingPlanDayKey, t3.ReadingPlanName, t2.DayNbr, t4.ReadingTimingDesc, t4.ReadingTimingDesc AS [Plan Timing Desc] FROM ReadingPlanTiming t0
  LEFT JOIN ReadingEvents t1 ON t1.ReadingPlanDayKey = t0.ReadingPlanDayKey
  LEFT JOIN ReadingPlanDays t2 ON t2.ReadingPlanDayKey = t0.ReadingPlanDayKey
  LEFT JOIN ReadingPlans t3 ON t3.ReadingPlanKey = t2.ReadingPlanKey
  LEFT JOIN ReadPlan_ReadingTiming t4 ON t4.ReadingTimingKey = t0.ReadingTimingKey
GO
CREATE VIEW ReadEvent_Timing_Info AS SELECT t0.ReadingEventTimingKey, t2.ReadingTimingDesc, t2.ReadingTimingDesc AS [Timing Info] FROM ReadingEventTiming t0
  LEFT JOIN ReadingPlanTiming t1 ON t1.ReadingPlanTimingKey = t0.ReadingPlanTimingKey
  LEFT JOIN ReadPlan_ReadingTiming t2 ON t2.ReadingTimingKey = t1.ReadingTimingKey
GO
CREATE VIEW ReadEvent_Type AS SELECT t0.ReadingPlanTimingKey, t0.ReadingEventTimingKey, t4.ReadingPlanName, t3.DayNbr, t6.ReadingTimingDesc, t8.ReadingTypeDesc, t10.UOMDesc, t2.ReadingPlanDayKey, t0.ReadingEventKey FROM ReadingEventTiming t0
  LEFT JOIN ReadingPlanTypes pt ON pt.ReadingPlanTimingKey = t0.ReadingPlanTimingKey
  LEFT JOIN ReadingEvents t2 ON t2.ReadingEventKey = t0.ReadingEventKey
  LEFT JOIN ReadingPlanDays t3 ON t3.ReadingPlanDayKey = t2.ReadingPlanDayKey
  LEFT JOIN ReadingPlans t4 ON t4.ReadingPlanKey = t3.ReadingPlanKey
  LEFT JOIN ReadingPlanTiming t5 ON t5.ReadingPlanTimingKey = t0.ReadingPlanTimingKey
  LEFT JOIN ReadPlan_ReadingTiming t6 ON t6.ReadingTimingKey = t5.ReadingTimingKey
  LEFT JOIN ReadingTypeUOM t7 ON t7.ReadingTypeUOMKey = pt.ReadingTypeUOMKey
  LEFT JOIN ReadingTypes t8 ON t8.ReadingTypeKey = t7.ReadingTypeKey
  LEFT JOIN UOMmetrics t9 ON t9.UOMmetricKey = t7.UOMMetricKey
  LEFT JOIN UOM t10 ON t10.UOMKey = t9.UOMKey
GO
CREATE VIEW Recip_Class AS SELECT t0.RecipeClassKey, t0.RecipeClassDesc FROM RecipeClasses t0
GO
CREATE VIEW Recip_Categories AS SELECT t0.RecipeCategoryKey, t0.RecipeCategoryDesc, t0.RecipeTypeKey FROM RecipeCategories t0
GO
CREATE VIEW Recip_Cuisine AS SELECT t0.CountryKey, t0.CuisineDesc FROM Countries t0
GO
CREATE VIEW Recip_Info AS SELECT t0.RecipeKey, t0.RecipeName AS Recipe FROM Recipes t0
GO
CREATE VIEW Recip_Ingredients AS SELECT t0.IngredientCookMethodKey, t2.NutrientDesc, t3.NutrientTypeDesc, t1.IngredientName AS IngredientDesc, t4.ConservationMethodDesc AS [Conservation Method], t5.CookMethodDesc AS [Cook Method], t6.UOMDesc AS [Unit of Measure], t1.IngredientName AS [Food Item Name], t7.ManufacturerDesc AS Manufacturer, t8.FoodProcessingDesc AS Processing FROM IngredientCookMethods t0
  LEFT JOIN Ingredients t1 ON t1.IngredientKey = t0.IngredientKey
  LEFT JOIN Nutrients t2 ON t2.NutrientKey = t1.NutrientKey
  LEFT JOIN NutrientTypes t3 ON t3.NutritionTypeKey = t2.NutrientTypeKey
  LEFT JOIN lu_ConservationMethods t4 ON t4.ConservationMethodKey = t1.ConserveMethodKey
  LEFT JOIN Nutr_Cook t5 ON t5.CookMethodKey = t0.CookMethodKey
  LEFT JOIN UOM t6 ON t6.UOMKey = t0.SizeUOMKey
  LEFT JOIN Manufacturers t7 ON t7.ManufacturerKey = t1.ManufacturerKey
  LEFT JOIN Nutr_FoodProcess t8 ON t8.FoodProcessingKey = t0.FoodProcessingKey
GO
CREATE VIEW Recip_Nutrients AS SELECT t0.NutrientKey, t0.NutrientDesc AS Nutrient, t1.NutrientTypeDesc AS Type, t2.NutritientGroupDesc FROM Nutrients t0
  LEFT JOIN NutrientTypes t1 ON t1.NutritionTypeKey = t0.NutrientTypeKey
  LEFT JOIN NutrientGroups t2 ON t2.NutritientGroupKey = t1.NutrientGroupKey
GO
CREATE VIEW Recip_PrepMethod AS SELECT t0.PreparationMethodKey, t0.PreparationMethodDesc FROM lu_PreparationMethods t0
GO
CREATE VIEW RecipeBasic_Category AS SELECT t0.RecipeCategoryKey, t1.RecipeTypeDesc AS [Basic Type], t2.RecipeClassDesc AS [Basic Class], t0.RecipeCategoryDesc AS [Basic Category], t0.RecipeCategoryDesc AS [Basic Category Description] FROM RecipeCategories t0
  LEFT JOIN RecipeTypes t1 ON t1.RecipeTypeKey = t0.RecipeTypeKey
  LEFT JOIN RecipeClasses t2 ON t2.RecipeClassKey = t1.RecipeClassKey
  WHERE t1.RawFlag = 1
GO
CREATE VIEW RecipeDrinks_Category AS SELECT t0.RecipeCategoryKey, t2.RecipeClassDesc AS [Beverage  Class], t1.RecipeTypeDesc AS [Beverage  Type], t0.RecipeCategoryDesc AS [Beverage  Category], t0.RecipeCategoryDesc AS [Beverage  Category Description] FROM RecipeCategories t0
  LEFT JOIN RecipeTypes t1 ON t1.RecipeTypeKey = t0.RecipeTypeKey
  LEFT JOIN RecipeClasses t2 ON t2.RecipeClassKey = t1.RecipeClassKey
  WHERE t1.BeverageFlag = 1
GO
CREATE VIEW RecipeHome_Category AS SELECT t2.RecipeClassDesc AS [Recipe Class], t1.RecipeTypeDesc AS [Recipe Type], t0.RecipeCategoryDesc AS [Recipe Category], t0.RecipeCategoryKey, t0.RecipeCategoryDesc AS [Recipe Category Description], t1.RecipeClassKey FROM RecipeCategories t0
  LEFT JOIN RecipeTypes t1 ON t1.RecipeTypeKey = t0.RecipeTypeKey
  LEFT JOIN RecipeClasses t2 ON t2.RecipeClassKey = t1.RecipeClassKey
GO
CREATE VIEW RecipePrefab_Category AS SELECT t0.RecipeCategoryKey, t2.RecipeClassDesc AS [Meal Class], t1.RecipeTypeDesc AS [Meal Type], t0.RecipeCategoryDesc AS [Meal Category], t1.PrefabFlag, t0.RecipeCategoryDesc AS [Meal Category Description] FROM RecipeCategories t0
  LEFT JOIN RecipeTypes t1 ON t1.RecipeTypeKey = t0.RecipeTypeKey
  LEFT JOIN RecipeClasses t2 ON t2.RecipeClassKey = t1.RecipeClassKey
  WHERE t1.PrefabFlag = 1
GO
CREATE VIEW RecipePrefab_Info AS SELECT t0.RecipeTypeKey, t0.RecipeTypeDesc AS [Meal Type], t1.RecipeClassDesc AS [Meal Class], t0.PrefabFlag FROM RecipeTypes t0
  LEFT JOIN RecipeClasses t1 ON t1.RecipeClassKey = t0.RecipeClassKey
  WHERE t0.PrefabFlag = 1
GO
CREATE VIEW RecipeType_Info AS SELECT t0.RecipeTypeKey, t0.RecipeTypeDesc, t1.RecipeClassDesc FROM RecipeTypes t0
  LEFT JOIN RecipeClasses t1 ON t1.RecipeClassKey = t0.RecipeClassKey
GO
CREATE VIEW Recipe_Blood_020_ComplyDesc AS SELECT DISTINCT t0.RecipeKey, nb.ComplianceKey, nb.BloodTypeKey, t5.BloodTypeDesc, t6.ComplianceDesc FROM Recipes t0
  LEFT JOIN RecipeIngredients ri ON ri.RecipeKey = t0.RecipeKey
  LEFT JOIN IngredientCookMethods icm ON icm.IngredientCookMethodKey = ri.IngredientCookMethodKey
  LEFT JOIN Ingredients i ON i.IngredientKey = icm.IngredientKey
  LEFT JOIN NutrientBloodTypes nb ON nb.NutrientKey = i.NutrientKey
  LEFT JOIN lu_BloodTypes t5 ON t5.BloodTypeKey = nb.BloodTypeKey
  LEFT JOIN Nutr_Compliance t6 ON t6.ComplianceKey = nb.ComplianceKey
  WHERE nb.NutrientBloodTypeKey IS NOT NULL
GO
CREATE VIEW Stud_Importance AS SELECT t0.ImportanceKey, t0.ImportanceDesc FROM lu_Importance t0
GO
CREATE VIEW Stud_Questions AS SELECT t0.QuestionKey, t0.QuestionDesc FROM Questions t0
GO
CREATE VIEW Stud_Studies AS SELECT t0.StudyKey, t0.StudyName FROM Studies t0
GO
CREATE VIEW Stud_StudyTypes AS SELECT t0.StudyTypeKey, t0.StudyTypeDesc FROM StudyTypes t0
GO
CREATE VIEW Stud_Supl_Question AS SELECT t0.QuestionKey, t0.QuestionDesc AS Question FROM Questions t0
GO
CREATE VIEW Stud_Supplements AS SELECT t0.SupplementKey, t0.SupplementName, t1.ManufacturerDesc, t0.SupplementName AS SupplementManufDesc FROM Supplements t0
  LEFT JOIN Manufacturers t1 ON t1.ManufacturerKey = t0.ManufacturerKey
GO
CREATE VIEW Stud_TestGroups AS SELECT t0.StudyTestGroupKey, t0.TestGroupName FROM StudyTestGroups t0
GO
CREATE VIEW Stud_TestGroupTypes AS SELECT t0.TestGroupTypeKey, t0.TestGroupTypeDesc FROM TestGroupTypes t0
GO
CREATE VIEW Stud_UOMclass AS SELECT t0.UOMClassKey, t0.UOMClassDesc FROM UOMClasses t0
GO
CREATE VIEW StudResult_AnswerInfo AS SELECT t0.StudyQuestionResultKey, qa.Answer FROM StudyQuestionResults t0
  LEFT JOIN QuestionAnswers qa ON qa.QuestionAnswerKey = t0.QuestionAnswerKey
GO
CREATE VIEW StudResult_SupplResultInfo AS SELECT t0.TestGroupSupplResultKey, t1.ResultDesc AS [Result Info] FROM TestGroupSupplResults t0
  LEFT JOIN StudResults_Results t1 ON t1.ResultKey = t0.ResultKey
GO
CREATE VIEW StudResult_importance AS SELECT t0.ImportanceKey, t0.ImportanceDesc FROM lu_Importance t0
GO
CREATE VIEW StudResult_questionanswer AS SELECT t0.StudyQuestionKey, qa.QuestionAnswerKey, qa.Answer FROM StudyQuestions t0
  LEFT JOIN QuestionAnswers qa ON qa.QuestionKey = t0.QuestionKey
GO
CREATE VIEW StudResult_questioninfo AS SELECT t0.StudyQuestionKey, t0.StudyKey, t1.QuestionDesc, t2.ImportanceDesc, t0.SeqNo FROM StudyQuestions t0
  LEFT JOIN Questions t1 ON t1.QuestionKey = t0.QuestionKey
  LEFT JOIN lu_Importance t2 ON t2.ImportanceKey = t0.ImportanceKey
GO
CREATE VIEW StudResult_studyInfo AS SELECT t0.StudyKey, t0.StudyName, t1.StudyTypeDesc, t0.StudyStartDate, t0.StudyEndDate FROM Studies t0
  LEFT JOIN StudyTypes t1 ON t1.StudyTypeKey = t0.StudyTypeKey
GO
CREATE VIEW StudResult_testgroupInfo AS SELECT t0.StudyTestGroupKey, t0.StudyKey, t0.TestGroupName FROM StudyTestGroups t0
GO
CREATE VIEW StudResult_testgroup AS SELECT t0.StudyTestGroupKey, t0.StudyKey, t0.TestGroupName FROM StudyTestGroups t0
GO
CREATE VIEW StudResults_SupplClaims AS SELECT sc.SupplementClaimKey, t2.StudyKey, t0.StudyTestgroupKey AS StudyTestGroupKey, t3.SupplementName, sc.SupplementClaimDesc AS [Supplement Claim], t4.ClaimDesc FROM TestGroupSupplements t0
  LEFT JOIN SupplementClaims sc ON sc.Supplementkey = t0.SupplementKey
  LEFT JOIN StudyTestGroups t2 ON t2.StudyTestGroupKey = t0.StudyTestgroupKey
  LEFT JOIN Supplements t3 ON t3.SupplementKey = t0.SupplementKey
  LEFT JOIN Claims t4 ON t4.ClaimKey = sc.ClaimKey
GO
CREATE VIEW Study_Info AS SELECT t0.StudyKey, t0.StudyName, t0.StudyStartDate, t0.StudyEndDate FROM Studies t0
GO
CREATE VIEW Testgrp_Athletes AS SELECT t0.AthleteKey, t0.AthleteName FROM Athletes t0
GO
CREATE VIEW Testgrp_Studies AS SELECT t0.StudyKey, t0.StudyName, t0.StudyStartDate, t0.StudyEndDate, t1.StudyTypeDesc FROM Studies t0
  LEFT JOIN StudyTypes t1 ON t1.StudyTypeKey = t0.StudyTypeKey
GO
CREATE VIEW SupEvent_Athlete_Info AS SELECT t0.TestGroupSubjectKey, t1.AthleteName, t2.TestGroupName, t0.StartDate AS [Group Start Date], t3.StudyName FROM TestGroupSubjects t0
  LEFT JOIN Athletes t1 ON t1.AthleteKey = t0.AthleteKey
  LEFT JOIN StudyTestGroups t2 ON t2.StudyTestGroupKey = t0.StudyTestGroupKey
  LEFT JOIN Studies t3 ON t3.StudyKey = t0.StudyKey
GO
CREATE VIEW SupEvent_ItemCost AS SELECT t0.SupplementKey, MAX(c.[Max Price] / si.ContainerServings) AS [Item Cost] FROM Supplements t0
  LEFT JOIN ShoppingItems si ON si.SupplementKey = t0.SupplementKey
  LEFT JOIN ShopList_ItemCost c ON c.ShoppingItemKey = si.ShoppingItemKey
  GROUP BY t0.SupplementKey
GO
CREATE VIEW SupEvent_EventCost AS SELECT t0.SupplementEventKey, SUM(ei.Dosage * ic.[Item Cost]) AS [Event Cost] FROM SupplementEvents t0
  LEFT JOIN SupplementEventTiming et ON et.SupplementEventKey = t0.SupplementEventKey
  LEFT JOIN SupplementEventIntake ei ON ei.SupplementEventTimingKey = et.SupplementEventTimingKey
  LEFT JOIN SupplementPlanSup ps ON ps.SupplementPlanSupKey = ei.SupplementPlanSupKey
  LEFT JOIN SupEvent_ItemCost ic ON ic.SupplementKey = ps.SupplementKey
  GROUP BY t0.SupplementEventKey
GO
CREATE VIEW SupEvent_AthleteCost AS SELECT t0.TestGroupSubjectKey, SUM(ec.[Event Cost]) AS [Supplement Cost] FROM TestGroupSubjects t0
  LEFT JOIN SupplementEvents e ON e.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN SupEvent_EventCost ec ON ec.SupplementEventKey = e.SupplementEventKey
  GROUP BY t0.TestGroupSubjectKey
GO
CREATE VIEW Drug_Severity AS SELECT t0.SeverityKey, t0.SeverityDesc FROM lu_Severity t0
GO
CREATE VIEW Drug_classes AS SELECT t0.DrugClassKey, t0.DrugClassName FROM DrugClasses t0
GO
CREATE VIEW Drug_disorders AS SELECT t0.DisorderKey, t0.DisorderName FROM Disorders t0
GO
CREATE VIEW SupEvent_Event_Info AS SELECT t0.SupplementEventKey, t0.SupplementIntakeDate, t1.EventStatusDesc, t2.DayNbr, t3.SupplementPlanName, t3.SupplementPlanName AS [Event Info] FROM SupplementEvents t0
  LEFT JOIN lu_EventStatus t1 ON t1.EvenStatusKey = t0.EventStatusKey
  LEFT JOIN SupplementPlanDays t2 ON t2.SupplementPlanDayKey = t0.SupplementPlanDayKey
  LEFT JOIN SupplementPlans t3 ON t3.SupplementPlanKey = t2.SupplementPlanKey
GO
CREATE VIEW SupEvent_GraphCost AS SELECT t0.TestGroupSubjectKey, t0.SupplementEventKey, t3.AthleteName, t0.SupplementIntakeDate AS [Date From], t0.SupplementIntakeDate AS [Date To], ec.[Event Cost] AS [Supplement Cost] FROM SupplementEvents t0
  LEFT JOIN SupEvent_EventCost ec ON ec.SupplementEventKey = t0.SupplementEventKey
  LEFT JOIN TestGroupSubjects t2 ON t2.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN Athletes t3 ON t3.AthleteKey = t2.AthleteKey
GO
CREATE VIEW SupEvent_Graph AS SELECT t0.SupplementEventKey, ps.SupplementKey, sg.DrugKey, t8.AthleteName, t0.SupplementIntakeDate, t9.EventStatusDesc, t11.SupplementPlanName, u.UOMDesc, SUM(ei.Dosage) AS Sum_ServingAmount, t12.DrugName FROM SupplementEvents t0
  LEFT JOIN SupplementEventTiming et ON et.SupplementEventKey = t0.SupplementEventKey
  LEFT JOIN SupplementEventIntake ei ON ei.SupplementEventTimingKey = et.SupplementEventTimingKey
  LEFT JOIN SupplementPlanSup ps ON ps.SupplementPlanSupKey = ei.SupplementPlanSupKey
  LEFT JOIN SupplementIngredients sg ON sg.SupplementKey = ps.SupplementKey
  LEFT JOIN Supplements su ON su.SupplementKey = ps.SupplementKey
  LEFT JOIN UOM u ON u.UOMKey = su.ServingSizeUOMkey
  LEFT JOIN TestGroupSubjects t7 ON t7.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN Athletes t8 ON t8.AthleteKey = t7.AthleteKey
  LEFT JOIN lu_EventStatus t9 ON t9.EvenStatusKey = t0.EventStatusKey
  LEFT JOIN SupplementPlanDays t10 ON t10.SupplementPlanDayKey = t0.SupplementPlanDayKey
  LEFT JOIN SupplementPlans t11 ON t11.SupplementPlanKey = t10.SupplementPlanKey
  LEFT JOIN Drugs t12 ON t12.DrugKey = sg.DrugKey
  GROUP BY t0.SupplementEventKey, ps.SupplementKey, sg.DrugKey, t8.AthleteName, t0.SupplementIntakeDate, t9.EventStatusDesc, t11.SupplementPlanName, u.UOMDesc, t12.DrugName
GO
CREATE VIEW SupEvent_PlanDay AS SELECT t0.SupplementPlanDayKey, t0.SupplementPlanKey, t1.SupplementPlanName AS [Supplement Plan Name], t1.SupplementPlanName, t0.DayNbr, t2.WeekDesc AS Week, t3.WeekDayDesc AS Day FROM SupplementPlanDays t0
  LEFT JOIN SupplementPlans t1 ON t1.SupplementPlanKey = t0.SupplementPlanKey
  LEFT JOIN lu_WeekPattern t2 ON t2.WeekPatternKey = t0.WeekPatternKey
  LEFT JOIN lu_WeekDays t3 ON t3.WeekDayKey = t2.WeekDayKey
GO
CREATE VIEW SupEvent_Status AS SELECT t0.EvenStatusKey, t0.EventStatusDesc FROM lu_EventStatus t0
GO
CREATE VIEW SupEvent_Timing AS SELECT t0.SupplementPlanTimingKey, t0.SupplementPlanDayKey, t1.TimingDesc AS [Supplement Timing], t2.SupplementEventKey FROM SupplementPlanTiming t0
  LEFT JOIN supPlan_timing t1 ON t1.TimingKey = t0.TimingKey
  LEFT JOIN SupplementEvents t2 ON t2.SupplementPlanDayKey = t0.SupplementPlanDayKey
GO
CREATE VIEW SupEvent_Timing_Info AS SELECT t0.SupplementEventTimingKey, t0.SupplementPlanTimingKey, tm.TimingDesc AS Timing, mt.TimingDesc AS [Meal Timing], tm.TimingDesc AS [Timing Info] FROM SupplementEventTiming t0
  LEFT JOIN SupplementPlanTiming pt ON pt.SupplementPlanTimingKey = t0.SupplementPlanTimingKey
  LEFT JOIN supPlan_timing tm ON tm.TimingKey = pt.TimingKey
  LEFT JOIN lu_MealTiming mt ON mt.MealTimingKey = pt.MealTimingKey
GO
CREATE VIEW SupPlan_Athletes AS SELECT t0.AthleteKey, t0.AthleteName FROM Athletes t0
GO
CREATE VIEW SupPlan_ItemCost AS SELECT t0.SupplementKey, MAX(c.[Max Price] / si.ContainerServings) AS [Supplement Cost] FROM Supplements t0
  LEFT JOIN ShoppingItems si ON si.SupplementKey = t0.SupplementKey
  LEFT JOIN ShopList_ItemCost c ON c.ShoppingItemKey = si.ShoppingItemKey
  GROUP BY t0.SupplementKey
GO
CREATE VIEW SupPlan_DailyCost AS SELECT t0.SupplementPlanDayKey, SUM(ps.Dose * ic.[Supplement Cost]) AS [Daily Cost] FROM SupplementPlanDays t0
  LEFT JOIN SupplementPlanTiming pt ON pt.SupplementPlanDayKey = t0.SupplementPlanDayKey
  LEFT JOIN SupplementPlanSup ps ON ps.SupplementPlanTimingKey = pt.SupplementPlanTimingKey
  LEFT JOIN SupPlan_ItemCost ic ON ic.SupplementKey = ps.SupplementKey
  GROUP BY t0.SupplementPlanDayKey
GO
CREATE VIEW SupPlan_DayInfo AS SELECT t0.SupplementPlanDayKey, t2.WeekDayDesc AS [Day Info] FROM SupplementPlanDays t0
  LEFT JOIN lu_WeekPattern t1 ON t1.WeekPatternKey = t0.WeekPatternKey
  LEFT JOIN lu_WeekDays t2 ON t2.WeekDayKey = t1.WeekDayKey
GO
CREATE VIEW SupPlan_Pattern AS SELECT t0.WeekPatternKey, t1.SupplementPlanKey, t0.WeekFrequencyKey, t2.WeekFrequencyDesc, t3.WeekDayDesc, t0.WeekDesc, t0.WeekDesc AS [Pattern Desc] FROM lu_WeekPattern t0
  LEFT JOIN SupplementPlans t1 ON t1.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekFrequency t2 ON t2.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekDays t3 ON t3.WeekDayKey = t0.WeekDayKey
GO
CREATE VIEW SupPlan_PlanCost AS SELECT t0.SupplementPlanKey, SUM(dc.[Daily Cost]) AS [Plan Cost] FROM SupplementPlans t0
  LEFT JOIN SupplementPlanDays d ON d.SupplementPlanKey = t0.SupplementPlanKey
  LEFT JOIN SupPlan_DailyCost dc ON dc.SupplementPlanDayKey = d.SupplementPlanDayKey
  GROUP BY t0.SupplementPlanKey
GO
CREATE VIEW SupPlan_TimingInfo AS SELECT t0.SupplementPlanTimingKey, t1.TimingDesc AS [Timing Info] FROM SupplementPlanTiming t0
  LEFT JOIN supPlan_timing t1 ON t1.TimingKey = t0.TimingKey
GO
CREATE VIEW SupPlan_WeekFrequency AS SELECT t0.WeekFrequencyKey, t0.WeekFrequencyDesc FROM lu_WeekFrequency t0
GO
CREATE VIEW Supl_Claims AS SELECT t0.ClaimKey, t0.ClaimDesc FROM Claims t0
GO
CREATE VIEW Supl_Conserve AS SELECT t0.ConservationMethodKey, t0.ConservationMethodDesc FROM lu_ConservationMethods t0
GO
CREATE VIEW Supl_Container AS SELECT t0.ContainerKey, t0.ContainerDesc FROM Containers t0
GO
CREATE VIEW Supl_Facts AS SELECT t0.FactKey, t0.FactDesc, t1.FactTypeDesc FROM Facts t0
  LEFT JOIN lu_facttypes t1 ON t1.FactTypeKey = t0.FactTypeKey
GO
CREATE VIEW Supl_Ingredients AS SELECT t0.DrugKey, t0.DrugName FROM Drugs t0
GO
CREATE VIEW Supl_ItemCost AS SELECT t0.SupplementKey, t0.ShoppingItemKey, c.[Max Price] / t0.ContainerServings AS [Supplement Cost], t0.ContainerServings, t2.ContainerDesc FROM ShoppingItems t0
  LEFT JOIN ShopList_ItemCost c ON c.ShoppingItemKey = t0.ShoppingItemKey
  LEFT JOIN Containers t2 ON t2.ContainerKey = t0.ContainerKey
  WHERE t0.SupplementKey IS NOT NULL
GO
CREATE VIEW Supl_LU AS SELECT t0.SupplementKey, t0.SupplementName FROM Supplements t0
GO
CREATE VIEW Supl_Manufacturer AS SELECT t0.ManufacturerKey, t0.ManufacturerDesc FROM Manufacturers t0
GO
CREATE VIEW Supl_Timing_Info AS SELECT t0.SupplementPlanTimingKey, tm.TimingDesc AS Timing, mt.TimingDesc AS [Meal Timing] FROM SupplementPlanTiming t0
  LEFT JOIN supPlan_timing tm ON tm.TimingKey = t0.TimingKey
  LEFT JOIN lu_MealTiming mt ON mt.MealTimingKey = t0.MealTimingKey
GO
CREATE VIEW Supl_UOMIngredient AS SELECT t0.UOMKey, t0.UOMDesc FROM UOM t0
  WHERE t0.MilligramFlag = 1
GO
CREATE VIEW Supl_UOMdose AS SELECT t0.UOMKey, t0.UOMDesc FROM UOM t0
  WHERE t0.DoseFlag = 1
GO
CREATE VIEW Supl_UOMfactAmount AS SELECT t0.UOMKey, t0.UOMDesc FROM UOM t0
  WHERE t0.FactFlag = 1
GO
CREATE VIEW Supl_UOMserving AS SELECT t0.UOMKey, t0.UOMDesc FROM UOM t0
  WHERE t0.ServingFlag = 1
GO
CREATE VIEW Supl_dfltStorageLoc AS SELECT t0.StorageLocationKey, t0.StorageLocationDesc FROM StorageLocations t0
GO
CREATE VIEW supEvent_supplement AS SELECT t0.SupplementPlanSupKey, t1.SupplementEventTimingKey, t0.Dose, t3.SupplementMethodDesc, t2.SupplementName, t4.UOMDesc, t2.SupplementName AS Supplement, t0.SupplementKey FROM SupplementPlanSup t0
  LEFT JOIN SupplementEventTiming t1 ON t1.SupplementPlanTimingKey = t0.SupplementPlanTimingKey
  LEFT JOIN Supplements t2 ON t2.SupplementKey = t0.SupplementKey
  LEFT JOIN lu_SupplementMethods t3 ON t3.SupplementMethodKey = t2.SupplementMethodKey
  LEFT JOIN UOM t4 ON t4.UOMKey = t2.ServingSizeUOMkey
GO
CREATE VIEW supPlan_mealtiming AS SELECT t0.MealTimingKey, t0.TimingDesc FROM lu_MealTiming t0
GO
CREATE VIEW supPlan_methods AS SELECT t0.SupplementMethodKey, t0.SupplementMethodDesc FROM lu_SupplementMethods t0
GO
CREATE VIEW supPlan_supplements AS SELECT t0.SupplementKey, t0.SupplementName AS [Supplement Name], t1.SupplementTypeDesc AS [Supplement Type] FROM Supplements t0
  LEFT JOIN Supl_Type t1 ON t1.SupplementTypeKey = t0.SupplementTypeKey
GO
CREATE VIEW supl_methods AS SELECT t0.SupplementMethodKey, t0.SupplementMethodDesc FROM lu_SupplementMethods t0
GO
CREATE VIEW Circum_Score AS SELECT t0.ScoreKey, t0.ScoreDesc FROM lu_score t0
GO
CREATE VIEW SportEvent_PlanInfo AS SELECT t0.SportEventKey, t0.SportPlanTimingKey, t3.UOMKey, t3.UOMDesc, t3.UOMDesc AS [Distance UOM] FROM SportEvents t0
  LEFT JOIN SportPlanTiming t1 ON t1.SportPlanTimingKey = t0.SportPlanTimingKey
  LEFT JOIN SportPlans t2 ON t2.SportPlanKey = t1.SportPlanKey
  LEFT JOIN UOM t3 ON t3.UOMKey = t2.DistanceUOMKey
GO
CREATE VIEW SportEvent_PlanTiming AS SELECT t0.SportPlanTimingKey, t0.DayNbr, t3.SportPlanName, t4.DayTimingDesc, t4.DayTimingDesc AS [Plan Timing], t5.SportDesc, t7.WeekDayDesc, t6.WeekDesc, s.TestGroupSubjectKey FROM SportPlanTiming t0
  LEFT JOIN AthleteSportPlans ap ON ap.SportPlanKey = t0.SportPlanKey
  LEFT JOIN TestGroupSubjects s ON s.AthleteKey = ap.AthleteKey
  LEFT JOIN SportPlans t3 ON t3.SportPlanKey = t0.SportPlanKey
  LEFT JOIN SportPlan_Timing t4 ON t4.DayTimingKey = t0.TimingKey
  LEFT JOIN Sports t5 ON t5.SportKey = t3.SportKey
  LEFT JOIN lu_WeekPattern t6 ON t6.WeekPatternKey = t0.WeekPatternKey
  LEFT JOIN lu_WeekDays t7 ON t7.WeekDayKey = t6.WeekDayKey
GO
CREATE VIEW SportEvent_status AS SELECT t0.EvenStatusKey, t0.EventStatusDesc FROM lu_EventStatus t0
GO
CREATE VIEW SportEvent_TrainingPlan AS SELECT t0.SportEventKey, t2.TrainingUnitName, pt.SportPlanTrainingKey, t0.SportPlanTimingKey, t4.SportPlanName, t5.SportDesc FROM SportEvents t0
  LEFT JOIN SportPlanTraining pt ON pt.SportPlanTimingKey = t0.SportPlanTimingKey
  LEFT JOIN SportTraining t2 ON t2.SportTrainingKey = pt.SportTrainingKey
  LEFT JOIN SportPlanTiming t3 ON t3.SportPlanTimingKey = t0.SportPlanTimingKey
  LEFT JOIN SportPlans t4 ON t4.SportPlanKey = t3.SportPlanKey
  LEFT JOIN Sports t5 ON t5.SportKey = t2.SportKey
GO
CREATE VIEW SportEvent_Types AS SELECT t0.SportEventTypeKey, t0.SportEventTypeDesc FROM SportEventTypes t0
GO
CREATE VIEW SportEvent_UOM AS SELECT t0.UOMKey, t0.UOMDesc FROM UOM t0
  WHERE t0.CentimeterFlag = 1 OR t0.InchFlag = 1
GO
CREATE VIEW SportConfig_group AS SELECT t0.SportTrainingGroupKey, t0.TrainingGroupDesc FROM SportTrainingGroups t0
GO
CREATE VIEW SportEvent_Athlete_Info AS SELECT t0.TestGroupSubjectKey, t1.AthleteName, t2.TestGroupName, t3.StudyName, t1.UOMClassKey FROM TestGroupSubjects t0
  LEFT JOIN Athletes t1 ON t1.AthleteKey = t0.AthleteKey
  LEFT JOIN StudyTestGroups t2 ON t2.StudyTestGroupKey = t0.StudyTestGroupKey
  LEFT JOIN Studies t3 ON t3.StudyKey = t0.StudyKey
GO
CREATE VIEW SportEvent_Circum AS SELECT t0.CircumstanceKey, t0.CircumstanceDesc FROM Circumstances t0
GO
CREATE VIEW SportEvent_CircumScore AS SELECT t1.SportEventCircumstanceKey, t0.CircumstanceScoreKey, t0.CircumstanceKey, t0.ScoreKey, t0.CircumstanceScoreDesc, t2.CircumstanceDesc, t3.ScoreDesc, t0.CircumstanceScoreDesc AS [Circumstance Score], t0.RangeFrom, t0.RangeTo FROM CircumstanceScores t0
  LEFT JOIN SportEventCircumstances t1 ON t1.CircumstanceKey = t0.CircumstanceKey
  LEFT JOIN Circumstances t2 ON t2.CircumstanceKey = t0.CircumstanceKey
  LEFT JOIN lu_score t3 ON t3.ScoreKey = t0.ScoreKey
GO
CREATE VIEW SportEvent_CircumstanceScore AS SELECT t4.AthleteKey, t5.AthleteName, t0.EventDate, AVG(1.0 * sc.ScoreKey) AS [Circumstance Score] FROM SportEvents t0
  LEFT JOIN SportEventCircumstances c ON c.SportEventkey = t0.SportEventKey
  LEFT JOIN SportEventCircumstanceScores cs ON cs.SportEventCircumstanceKey = c.SportEventCircumstanceKey
  LEFT JOIN CircumstanceScores sc ON sc.CircumstanceScoreKey = cs.CircumstanceScoreKey
  LEFT JOIN TestGroupSubjects t4 ON t4.TestGroupSubjectKey = t0.TestgroupSubjectKey
  LEFT JOIN Athletes t5 ON t5.AthleteKey = t4.AthleteKey
  GROUP BY t4.AthleteKey, t5.AthleteName, t0.EventDate
GO
CREATE VIEW SportEvent_Graph AS SELECT t0.SportEventResultKey, t3.AthleteName, t1.EventDate, t6.SportDesc, t5.TrainingUnitName, t0.Hrs, t0.Minut, t0.Distance, t0.Sec, t9.UOMDesc, t0.Placement, 1.0 * t0.Distance / (t0.Hrs * 3600 + t0.Minut * 60 + t0.Sec) AS [Speed per second], 60.0 * t0.Distance / (t0.Hrs * 3600 + t0.Minut * 60 + t0.Sec) AS [Speed per minute], 3600.0 * t0.Distance / (t0.Hrs * 3600 + t0.Minut * 60 + t0.Sec) AS [Speed per hour], (t0.Hrs * 3600 + t0.Minut * 60 + t0.Sec) AS [Total Time Sec], t10.TrainingGroupDesc FROM SportEventResults t0
  LEFT JOIN SportEvents t1 ON t1.SportEventKey = t0.SportEventKey
  LEFT JOIN TestGroupSubjects t2 ON t2.TestGroupSubjectKey = t1.TestgroupSubjectKey
  LEFT JOIN Athletes t3 ON t3.AthleteKey = t2.AthleteKey
  LEFT JOIN SportPlanTraining t4 ON t4.SportPlanTrainingKey = t0.SportPlanTrainingKey
  LEFT JOIN SportTraining t5 ON t5.SportTrainingKey = t4.SportTrainingKey
  LEFT JOIN Sports t6 ON t6.SportKey = t5.SportKey
  LEFT JOIN SportPlanTiming t7 ON t7.SportPlanTimingKey = t1.SportPlanTimingKey
  LEFT JOIN SportPlans t8 ON t8.SportPlanKey = t7.SportPlanKey
  LEFT JOIN UOM t9 ON t9.UOMKey = t8.DistanceUOMKey
  LEFT JOIN SportTrainingGroups t10 ON t10.SportTrainingGroupKey = t5.SportTrainingGroupKey
GO
CREATE VIEW SportPlan_Athletes AS SELECT t0.AthleteKey, t0.AthleteName FROM Athletes t0
GO
CREATE VIEW SportPlan_Pattern AS SELECT t1.SportPlanKey, t0.WeekPatternKey, t0.WeekFrequencyKey, t2.WeekFrequencyDesc, t3.WeekDayDesc, t0.WeekDesc, t0.WeekDesc AS [Pattern Desc] FROM lu_WeekPattern t0
  LEFT JOIN SportPlans t1 ON t1.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekFrequency t2 ON t2.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekDays t3 ON t3.WeekDayKey = t0.WeekDayKey
GO
CREATE VIEW SportPlan_Sports AS SELECT t0.SportKey, t0.SportDesc FROM Sports t0
GO
CREATE VIEW SportPlan_TimingInfo AS SELECT t0.SportPlanTimingKey, t0.DayNbr, t1.DayTimingDesc, t1.DayTimingDesc AS [Timing Info] FROM SportPlanTiming t0
  LEFT JOIN SportPlan_Timing t1 ON t1.DayTimingKey = t0.TimingKey
GO
CREATE VIEW SportPlan_Training AS SELECT t1.SportPlanKey, t0.SportKey, t0.SportTrainingKey, t0.TrainingUnitName, t2.TrainingGroupDesc, t0.TrainingUnitName AS [Training Unit] FROM SportTraining t0
  LEFT JOIN SportPlans t1 ON t1.SportKey = t0.SportKey
  LEFT JOIN SportTrainingGroups t2 ON t2.SportTrainingGroupKey = t0.SportTrainingGroupKey
GO
CREATE VIEW SportPlan_UOM AS SELECT t0.UOMKey, t0.UOMDesc FROM UOM t0
  WHERE t0.CentimeterFlag = 1 OR t0.InchFlag = 1
GO
CREATE VIEW SportPlan_WeekFrequency AS SELECT t0.WeekFrequencyKey, t0.WeekFrequencyDesc FROM lu_WeekFrequency t0
GO
CREATE VIEW WOEvent_Athlete_Info AS SELECT t0.TestGroupSubjectKey, t1.AthleteName, t2.TestGroupName, t0.StartDate AS [Group Start Date], t3.StudyName FROM TestGroupSubjects t0
  LEFT JOIN Athletes t1 ON t1.AthleteKey = t0.AthleteKey
  LEFT JOIN StudyTestGroups t2 ON t2.StudyTestGroupKey = t0.StudyTestGroupKey
  LEFT JOIN Studies t3 ON t3.StudyKey = t0.StudyKey
GO
CREATE VIEW WOmaxLoad_UOM AS SELECT t0.TestGroupSubjectKey, u.UOMDesc FROM TestGroupSubjects t0
  LEFT JOIN Athletes a ON a.AthleteKey = t0.AthleteKey
  LEFT JOIN UOMmetrics m ON m.UOMClassKey = a.UOMClassKey
  LEFT JOIN UOM u ON u.UOMKey = m.UOMKey
  WHERE u.WorkoutWeightFlag = 1
GO
CREATE VIEW WOEvent_Graph_Sum_load AS SELECT t0.WOEventExerciseKey, SUM(st.ActualLoad) AS Sum_Load, SUM(st.ActualReps) AS Sum_Reps, SUM(st.ActualLoad * st.ActualReps) AS Sum_WorkVolume, SUM(st.EndBPM - st.StartBPM) AS Sum_BPMdif, t7.WorkFactor AS Factor, t9.AthleteName, e.WOEventDate, t10.ExerciseDesc, t7.EquipmentDesc, wu.UOMDesc, t12.WOPlanTitle, t13.EventStatusDesc, SUM(st.ActualRest) AS Sum_Rest FROM WOEventExercises t0
  LEFT JOIN WOEventSets st ON st.WOEventExerciseKey = t0.WOEventExerciseKey
  LEFT JOIN WOEvents e ON e.WOEventKey = t0.WOEventKey
  LEFT JOIN WOmaxLoad_UOM wu ON wu.TestGroupSubjectKey = e.TestGroupSubjectKey
  LEFT JOIN MaxloadExercises t4 ON t4.MaxLoadExerKey = t0.MaxLoadExerKey
  LEFT JOIN WOPlanExercises t5 ON t5.WOPlanExerciseKey = t4.WOPlanExerciseKey
  LEFT JOIN EquipmentExcercises t6 ON t6.EquipmentExcerciseKey = t5.EquipmentExerciseKey
  LEFT JOIN Equipment t7 ON t7.EquipmentKey = t6.EquipmenKey
  LEFT JOIN TestGroupSubjects t8 ON t8.TestGroupSubjectKey = e.TestGroupSubjectKey
  LEFT JOIN Athletes t9 ON t9.AthleteKey = t8.AthleteKey
  LEFT JOIN Exercises t10 ON t10.ExerciseKey = t6.ExcerciseKey
  LEFT JOIN WOplanTiming t11 ON t11.WOplanTimingKey = e.WOPlanTimingKey
  LEFT JOIN WOPlans t12 ON t12.WOPlankey = t11.WOplanKey
  LEFT JOIN lu_EventStatus t13 ON t13.EvenStatusKey = e.EventStatusKey
  GROUP BY t0.WOEventExerciseKey, t7.WorkFactor, t9.AthleteName, e.WOEventDate, t10.ExerciseDesc, t7.EquipmentDesc, wu.UOMDesc, t12.WOPlanTitle, t13.EventStatusDesc
GO
CREATE VIEW WOEvent_PlanExercise AS SELECT t0.MaxLoadExerKey, e.WOEventKey, pe.WOPlanTimingKey AS WOplanTimingKey, t5.EquipmentDesc, t6.ExerciseDesc, t6.ExerciseDesc AS [Equipment Exercise], t0.MaxLoad, mr.TestgroupSubjectKey AS TestGroupSubjectKey FROM MaxloadExercises t0
  LEFT JOIN MaxLoadReadEvents mr ON mr.MaxLoadReadEventKey = t0.MaxLoadReadEventKey
  LEFT JOIN WOPlanExercises pe ON pe.WOPlanExerciseKey = t0.WOPlanExerciseKey
  LEFT JOIN WOEvents e ON e.WOPlanTimingKey = pe.WOPlanTimingKey AND e.TestGroupSubjectKey = mr.TestgroupSubjectKey
  LEFT JOIN EquipmentExcercises t4 ON t4.EquipmentExcerciseKey = pe.EquipmentExerciseKey
  LEFT JOIN Equipment t5 ON t5.EquipmentKey = t4.EquipmenKey
  LEFT JOIN Exercises t6 ON t6.ExerciseKey = t4.ExcerciseKey
GO
CREATE VIEW WOEvent_PlanSets AS SELECT t0.WOPlanSetKey, ee.WOEventExerciseKey, ml.MaxLoadExerKey, t6.EquipmentDesc, t7.ExerciseDesc, t7.ExerciseDesc AS [Equipment Exercise], t0.WOplanSet, wi.Intensity AS IntensityDesc, wi.SeqNo AS RepsToFail, t0.WOplanRest FROM WOplanSets t0
  LEFT JOIN MaxloadExercises ml ON ml.WOPlanExerciseKey = t0.WOPlanExerciseKey
  LEFT JOIN WOEventExercises ee ON ee.MaxLoadExerKey = ml.MaxLoadExerKey
  LEFT JOIN WOpl_Intensities wi ON wi.IntensityKey = t0.IntensityKey
  LEFT JOIN WOPlanExercises t4 ON t4.WOPlanExerciseKey = t0.WOPlanExerciseKey
  LEFT JOIN EquipmentExcercises t5 ON t5.EquipmentExcerciseKey = t4.EquipmentExerciseKey
  LEFT JOIN Equipment t6 ON t6.EquipmentKey = t5.EquipmenKey
  LEFT JOIN Exercises t7 ON t7.ExerciseKey = t5.ExcerciseKey
GO
CREATE VIEW WOEvent_PlanTiming AS SELECT DISTINCT t0.WOplanTimingKey, mr.TestgroupSubjectKey AS TestGroupSubjectKey, t2.WOPlanTitle, t0.DayNbr, t3.WorkoutTimingDesc, t2.WOPlanTitle AS [WO Plan], t4.WeekDesc, t5.WeekDayDesc FROM WOplanTiming t0
  LEFT JOIN MaxLoadReadEvents mr ON mr.WOPlankey = t0.WOplanKey
  LEFT JOIN WOPlans t2 ON t2.WOPlankey = t0.WOplanKey
  LEFT JOIN WOpl_Timing t3 ON t3.WorkoutTimingKey = t0.WorkoutTimingKey
  LEFT JOIN lu_WeekPattern t4 ON t4.WeekPatternKey = t0.WeekPatternKey
  LEFT JOIN lu_WeekDays t5 ON t5.WeekDayKey = t4.WeekDayKey
GO
CREATE VIEW WOevent_ExerciseInfo AS SELECT t0.WOEventExerciseKey, t4.ExerciseDesc AS [Equipment Exercise], t0.SeqNo, t5.EquipmentDesc, t4.ExerciseDesc, t1.MaxLoad FROM WOEventExercises t0
  LEFT JOIN MaxloadExercises t1 ON t1.MaxLoadExerKey = t0.MaxLoadExerKey
  LEFT JOIN WOPlanExercises t2 ON t2.WOPlanExerciseKey = t1.WOPlanExerciseKey
  LEFT JOIN EquipmentExcercises t3 ON t3.EquipmentExcerciseKey = t2.EquipmentExerciseKey
  LEFT JOIN Exercises t4 ON t4.ExerciseKey = t3.ExcerciseKey
  LEFT JOIN Equipment t5 ON t5.EquipmentKey = t3.EquipmenKey
GO
CREATE VIEW WOevent_PlanInfo AS SELECT t0.WOEventKey, t2.WOPlanTitle AS [WOevent Desc] FROM WOEvents t0
  LEFT JOIN WOplanTiming t1 ON t1.WOplanTimingKey = t0.WOPlanTimingKey
  LEFT JOIN WOPlans t2 ON t2.WOPlankey = t1.WOplanKey
GO
CREATE VIEW WOevent_status AS SELECT t0.EvenStatusKey, t0.EventStatusDesc FROM lu_EventStatus t0
GO
CREATE VIEW WOmaxLoad_Plan_Info AS SELECT t0.MaxLoadReadEventKey, t1.WOPlanTitle FROM MaxLoadReadEvents t0
  LEFT JOIN WOPlans t1 ON t1.WOPlankey = t0.WOPlankey
GO
CREATE VIEW WOpl_EquipExer AS SELECT t0.EquipmentExcerciseKey, t1.EquipmentDesc AS Equipment, t2.ExerciseDesc AS Exercise, t3.MuscleGroupName AS [Muscle Group], t2.ExerciseDesc AS [Equipment Exercise] FROM EquipmentExcercises t0
  LEFT JOIN Equipment t1 ON t1.EquipmentKey = t0.EquipmenKey
  LEFT JOIN Exercises t2 ON t2.ExerciseKey = t0.ExcerciseKey
  LEFT JOIN Exer_MuscleGroup t3 ON t3.MuscleGroupKey = t2.MuscleGroupKey
GO
CREATE VIEW WOpl_Equip_fltr AS SELECT t0.EquipmentKey, t0.EquipmentDesc FROM Equipment t0
GO
CREATE VIEW WOpl_Pattern AS SELECT t0.WeekPatternKey, t1.WOPlankey, t0.WeekFrequencyKey, t2.WeekFrequencyDesc, t3.WeekDayDesc, t0.WeekDesc, t0.WeekDesc AS [Pattern Desc] FROM lu_WeekPattern t0
  LEFT JOIN WOPlans t1 ON t1.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekFrequency t2 ON t2.WeekFrequencyKey = t0.WeekFrequencyKey
  LEFT JOIN lu_WeekDays t3 ON t3.WeekDayKey = t0.WeekDayKey
GO
CREATE VIEW WOpl_WeekFrequency AS SELECT t0.WeekFrequencyKey, t0.WeekFrequencyDesc FROM lu_WeekFrequency t0
GO
CREATE VIEW WOpl_WorkDistance AS SELECT t0.WorkDistanceKey, t1.WOPlanExerciseKey, t2.EquipmentExcerciseKey, t3.AthleteName AS Athlete, t0.Distance, t4.UOMClassDesc AS UOM, t3.AthleteName AS [Athlete WorkDistance] FROM ExerciseWorkDistance t0
  LEFT JOIN WOPlanExercises t1 ON t1.EquipmentExerciseKey = t0.EquipmentExerciseKey
  LEFT JOIN EquipmentExcercises t2 ON t2.EquipmentExcerciseKey = t0.EquipmentExerciseKey
  LEFT JOIN Athletes t3 ON t3.AthleteKey = t0.AthleteKey
  LEFT JOIN UOMClasses t4 ON t4.UOMClassKey = t3.UOMClassKey
GO
CREATE VIEW WOplan_ExerInfo AS SELECT t0.WOPlanExerciseKey, t2.WOPlanDesc AS [WOplan Desc] FROM WOPlanExercises t0
  LEFT JOIN WOplanTiming t1 ON t1.WOplanTimingKey = t0.WOPlanTimingKey
  LEFT JOIN WOPlans t2 ON t2.WOPlankey = t1.WOplanKey
GO
CREATE VIEW WOplan_Info AS SELECT t0.WOplanTimingKey, t1.WOPlanDesc AS [WOplan Desc] FROM WOplanTiming t0
  LEFT JOIN WOPlans t1 ON t1.WOPlankey = t0.WOplanKey
GO
CREATE VIEW WOplan_rpt_woplan_Athlete_Fltr AS SELECT t0.AthleteKey, t0.AthleteName FROM Athletes t0
GO
CREATE VIEW WOmaxLoad_Athlete_Info AS SELECT t0.TestGroupSubjectKey, t2.AthleteName, t3.TestGroupName, t0.StartDate AS [Group Start Date], t4.StudyName, wu.UOMDesc, t0.AthleteKey FROM TestGroupSubjects t0
  LEFT JOIN WOmaxLoad_UOM wu ON wu.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN Athletes t2 ON t2.AthleteKey = t0.AthleteKey
  LEFT JOIN StudyTestGroups t3 ON t3.StudyTestGroupKey = t0.StudyTestGroupKey
  LEFT JOIN Studies t4 ON t4.StudyKey = t0.StudyKey
GO
CREATE VIEW WOmaxLoad_EquipExer AS SELECT pe.WOPlanExerciseKey, t0.WOPlankey, t0.MaxLoadReadEventKey, t4.ExerciseDesc AS [Equipment Exercise] FROM MaxLoadReadEvents t0
  LEFT JOIN WOplanTiming pt ON pt.WOplanKey = t0.WOPlankey
  LEFT JOIN WOPlanExercises pe ON pe.WOPlanTimingKey = pt.WOplanTimingKey
  LEFT JOIN EquipmentExcercises t3 ON t3.EquipmentExcerciseKey = pe.EquipmentExerciseKey
  LEFT JOIN Exercises t4 ON t4.ExerciseKey = t3.ExcerciseKey
GO
CREATE VIEW WOMaxload_graph AS SELECT t3.AthleteName, t6.EquipmentDesc, t7.ExerciseDesc, t1.ReadingDate, t0.MaxLoad, t1.TestgroupSubjectKey, t5.EquipmentExcerciseKey, t0.WOPlanExerciseKey, t0.MaxLoadExerKey, t4.WOPlanTimingKey AS WOplanTimingKey, t1.WOPlankey, t0.MaxLoadReadEventKey FROM MaxloadExercises t0
  LEFT JOIN MaxLoadReadEvents t1 ON t1.MaxLoadReadEventKey = t0.MaxLoadReadEventKey
  LEFT JOIN TestGroupSubjects t2 ON t2.TestGroupSubjectKey = t1.TestgroupSubjectKey
  LEFT JOIN Athletes t3 ON t3.AthleteKey = t2.AthleteKey
  LEFT JOIN WOPlanExercises t4 ON t4.WOPlanExerciseKey = t0.WOPlanExerciseKey
  LEFT JOIN EquipmentExcercises t5 ON t5.EquipmentExcerciseKey = t4.EquipmentExerciseKey
  LEFT JOIN Equipment t6 ON t6.EquipmentKey = t5.EquipmenKey
  LEFT JOIN Exercises t7 ON t7.ExerciseKey = t5.ExcerciseKey
GO
CREATE VIEW WOmaxLoad_Plan AS SELECT t0.WOPlankey, s.TestGroupSubjectKey, t0.WOPlanTitle FROM WOPlans t0
  LEFT JOIN TestGroupSubjects s ON 1 = 1
GO
CREATE VIEW Research_data_Readings AS SELECT s.AthleteKey, et.ReadingEventKey, t0.ReadingEventTakenKey, t4.AthleteName, t6.ReadingPlanName, t8.ReadingTimingDesc, t11.ReadingTypeDesc, e.ReadingEventDate AS [Reading Date From], e.ReadingEventDate AS [Reading Date To], t0.ReadingValue, t10.ReadingTypeKey FROM ReadingEventTaken t0
  LEFT JOIN ReadingEventTiming et ON et.ReadingEventTimingKey = t0.ReadingEventTimingKey
  LEFT JOIN ReadingEvents e ON e.ReadingEventKey = et.ReadingEventKey
  LEFT JOIN TestGroupSubjects s ON s.TestGroupSubjectKey = e.TestGroupSubjectKey
  LEFT JOIN Athletes t4 ON t4.AthleteKey = s.AthleteKey
  LEFT JOIN ReadingPlanDays t5 ON t5.ReadingPlanDayKey = e.ReadingPlanDayKey
  LEFT JOIN ReadingPlans t6 ON t6.ReadingPlanKey = t5.ReadingPlanKey
  LEFT JOIN ReadingPlanTiming t7 ON t7.ReadingPlanTimingKey = et.ReadingPlanTimingKey
  LEFT JOIN ReadPlan_ReadingTiming t8 ON t8.ReadingTimingKey = t7.ReadingTimingKey
  LEFT JOIN ReadingPlanTypes t9 ON t9.ReadingPlanTypeKey = t0.ReadingPlanTypeKey
  LEFT JOIN ReadingTypeUOM t10 ON t10.ReadingTypeUOMKey = t9.ReadingTypeUOMKey
  LEFT JOIN ReadingTypes t11 ON t11.ReadingTypeKey = t10.ReadingTypeKey
GO
CREATE VIEW Research_data_workoutpower AS SELECT s.AthleteKey, t0.WOEventKey, t4.AthleteName, SUM(st.ActualLoad) AS Sum_Load, SUM(st.ActualReps) AS Sum_Reps, SUM(st.ActualLoad * st.ActualReps) AS Sum_WorkVolume, CAST(AVG(st.ActualRest) AS int) AS Avg_Rest, CAST(AVG(st.EndBPM - st.StartBPM) AS int) AS Avg_BPMdif, SUM(st.ActualLoad * st.ActualReps * t8.WorkFactor) AS Sum_Power, AVG(t8.WorkFactor) AS Factor, t10.WOPlanTitle, MIN(t0.WOEventDate) AS [Workout Date From], MAX(t0.WOEventDate) AS [Workout Date To] FROM WOEvents t0
  LEFT JOIN TestGroupSubjects s ON s.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN WOEventExercises ee ON ee.WOEventKey = t0.WOEventKey
  LEFT JOIN WOEventSets st ON st.WOEventExerciseKey = ee.WOEventExerciseKey
  LEFT JOIN Athletes t4 ON t4.AthleteKey = s.AthleteKey
  LEFT JOIN MaxloadExercises t5 ON t5.MaxLoadExerKey = ee.MaxLoadExerKey
  LEFT JOIN WOPlanExercises t6 ON t6.WOPlanExerciseKey = t5.WOPlanExerciseKey
  LEFT JOIN EquipmentExcercises t7 ON t7.EquipmentExcerciseKey = t6.EquipmentExerciseKey
  LEFT JOIN Equipment t8 ON t8.EquipmentKey = t7.EquipmenKey
  LEFT JOIN WOplanTiming t9 ON t9.WOplanTimingKey = t0.WOPlanTimingKey
  LEFT JOIN WOPlans t10 ON t10.WOPlankey = t9.WOplanKey
  GROUP BY s.AthleteKey, t0.WOEventKey, t4.AthleteName, t10.WOPlanTitle
GO
CREATE VIEW Research_data_supplement AS SELECT s.AthleteKey, t0.SupplementEventKey, ps.SupplementKey, t7.AthleteName, MIN(t0.SupplementIntakeDate) AS [Intake Date From], MAX(t0.SupplementIntakeDate) AS [Intake Date To], t9.SupplementPlanName, SUM(ei.Dosage) AS Sum_ServingAmount, u.UOMDesc, su.SupplementName FROM SupplementEvents t0
  LEFT JOIN TestGroupSubjects s ON s.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN SupplementEventTiming et ON et.SupplementEventKey = t0.SupplementEventKey
  LEFT JOIN SupplementEventIntake ei ON ei.SupplementEventTimingKey = et.SupplementEventTimingKey
  LEFT JOIN SupplementPlanSup ps ON ps.SupplementPlanSupKey = ei.SupplementPlanSupKey
  LEFT JOIN Supplements su ON su.SupplementKey = ps.SupplementKey
  LEFT JOIN UOM u ON u.UOMKey = su.ServingSizeUOMkey
  LEFT JOIN Athletes t7 ON t7.AthleteKey = s.AthleteKey
  LEFT JOIN SupplementPlanDays t8 ON t8.SupplementPlanDayKey = t0.SupplementPlanDayKey
  LEFT JOIN SupplementPlans t9 ON t9.SupplementPlanKey = t8.SupplementPlanKey
  GROUP BY s.AthleteKey, t0.SupplementEventKey, ps.SupplementKey, t7.AthleteName, t9.SupplementPlanName, u.UOMDesc, su.SupplementName
GO
CREATE VIEW Research_data_drugs AS SELECT s.AthleteKey, t0.SupplementEventKey, ps.SupplementKey, t9.AthleteName, MIN(t0.SupplementIntakeDate) AS [Intake Date From], MAX(t0.SupplementIntakeDate) AS [Intake Date To], t11.SupplementPlanName, dr.DrugName, SUM(ei.Dosage) AS Sum_ServingAmount, u.UOMDesc FROM SupplementEvents t0
  LEFT JOIN TestGroupSubjects s ON s.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN SupplementEventTiming et ON et.SupplementEventKey = t0.SupplementEventKey
  LEFT JOIN SupplementEventIntake ei ON ei.SupplementEventTimingKey = et.SupplementEventTimingKey
  LEFT JOIN SupplementPlanSup ps ON ps.SupplementPlanSupKey = ei.SupplementPlanSupKey
  LEFT JOIN Supplements su ON su.SupplementKey = ps.SupplementKey
  LEFT JOIN UOM u ON u.UOMKey = su.ServingSizeUOMkey
  LEFT JOIN SupplementIngredients sg ON sg.SupplementKey = ps.SupplementKey
  LEFT JOIN Drugs dr ON dr.DrugKey = sg.DrugKey
  LEFT JOIN Athletes t9 ON t9.AthleteKey = s.AthleteKey
  LEFT JOIN SupplementPlanDays t10 ON t10.SupplementPlanDayKey = t0.SupplementPlanDayKey
  LEFT JOIN SupplementPlans t11 ON t11.SupplementPlanKey = t10.SupplementPlanKey
  WHERE sg.DrugKey IS NOT NULL
  GROUP BY s.AthleteKey, t0.SupplementEventKey, ps.SupplementKey, t9.AthleteName, t11.SupplementPlanName, dr.DrugName, u.UOMDesc
GO
CREATE VIEW Research_Ath_info AS SELECT t0.AthleteKey, t0.AthleteName FROM Athletes t0
GO
CREATE VIEW Research_Data_BloodType AS SELECT t0.AthleteKey, t0.MealEventKey, t0.BloodTypeKey, t0.BloodTypeDesc, t0.AthleteName, MIN(t0.EventDate) AS [Date From], MAX(t0.EventDate) AS [Date To], AVG(t0.Comply_Level_Reading) AS Comply_Level_Reading FROM MealEvent_Blood_020_ComplyDesc t0
  GROUP BY t0.AthleteKey, t0.MealEventKey, t0.BloodTypeKey, t0.BloodTypeDesc, t0.AthleteName
GO
CREATE VIEW Research_Data_DietReadings AS SELECT t1.AthleteKey, t0.AthleteDietReadingTypeKey, t0.ReadingTypeUOMKey, t2.AthleteName, t4.DietDesc, t3.StageDesc, t6.ReadingTypeDesc, t8.UOMDesc, t1.StartDate AS [Start Date], t1.EndDate AS [End Date], t0.DietStageReading FROM AthleteDietReadingTypes t0
  LEFT JOIN AthleteDietStages t1 ON t1.AthleteDietStageKey = t0.AthleteDietStageKey
  LEFT JOIN Athletes t2 ON t2.AthleteKey = t1.AthleteKey
  LEFT JOIN DietStages t3 ON t3.DietStageKey = t1.DietStageKey
  LEFT JOIN Diets t4 ON t4.DietKey = t3.DietKey
  LEFT JOIN ReadingTypeUOM t5 ON t5.ReadingTypeUOMKey = t0.ReadingTypeUOMKey
  LEFT JOIN ReadingTypes t6 ON t6.ReadingTypeKey = t5.ReadingTypeKey
  LEFT JOIN UOMmetrics t7 ON t7.UOMmetricKey = t5.UOMMetricKey
  LEFT JOIN UOM t8 ON t8.UOMKey = t7.UOMKey
GO
CREATE VIEW Research_Data_FitnessScore AS SELECT t0.AthleteKey, t0.ConditionPlanKey, t0.ConditionEventKey, t0.AthleteName, t0.ConditionPlanName, t0.[Date From], t0.[Date To], t0.[Fitness Score] FROM CondEvent_FitnessScore t0
GO
CREATE VIEW Research_data_ActivityCalories AS SELECT s.AthleteKey, t0.EventDate, t4.AthleteName, SUM(d.Duration * t7.METLevel) AS Calories, MIN(t0.EventDate) AS [Date From], MAX(t0.EventDate) AS [Date To] FROM ActivityEvents t0
  LEFT JOIN TestGroupSubjects s ON s.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN ActivityEventActivities a ON a.ActivityEventKey = t0.ActivityEventKey
  LEFT JOIN ActivityEventDuration d ON d.ActivityEventActivityKey = a.ActivityEventActivityKey
  LEFT JOIN Athletes t4 ON t4.AthleteKey = s.AthleteKey
  LEFT JOIN ActivityPlanEnergy t5 ON t5.ActivityPlanEnergyKey = d.ActivityPlanEnergyKey
  LEFT JOIN ActivityEnergy t6 ON t6.ActivityEnergyKey = t5.ActivityEnergyKey
  LEFT JOIN Activ_Vigor t7 ON t7.VigorKey = t6.VigorKey
  GROUP BY s.AthleteKey, t0.EventDate, t4.AthleteName
GO
CREATE VIEW Research_data_MealFacts AS SELECT s.AthleteKey, t0.MealEventKey, rf.FactKey, t7.AthleteName, t9.MealPlanName, MIN(t0.EventDate) AS [Date From], MAX(t0.EventDate) AS [Date To], fa.DisplaySeq, rf.FactDesc, rf.FactUOMDesc, SUM(mi.Portions * rf.SumFactValue) AS SumFactValue, SUM(mi.Portions * rf.SumDailyPercent) AS SumDailyPercent FROM MealEvents t0
  LEFT JOIN TestGroupSubjects s ON s.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN MealEventTiming mt ON mt.MealEventKey = t0.MealEventKey
  LEFT JOIN MealIntake mi ON mi.MealEventTimingkey = mt.MealEventTimingKey
  LEFT JOIN MealPlanRecipes pr ON pr.MealPlanRecipeKey = mi.MealPlanRecipeKey
  LEFT JOIN Recip_FactValues rf ON rf.RecipeKey = pr.RecipeKey
  LEFT JOIN Facts fa ON fa.FactKey = rf.FactKey
  LEFT JOIN Athletes t7 ON t7.AthleteKey = s.AthleteKey
  LEFT JOIN MealPlanDays t8 ON t8.MealPlanDayKey = t0.MealPlanDayKey
  LEFT JOIN MealPlans t9 ON t9.MealPlanKey = t8.MealPlanKey
  GROUP BY s.AthleteKey, t0.MealEventKey, rf.FactKey, t7.AthleteName, t9.MealPlanName, fa.DisplaySeq, rf.FactDesc, rf.FactUOMDesc
GO
CREATE VIEW Research_data_MealTotalCalories AS SELECT s.AthleteKey, t0.MealEventKey, t6.AthleteName, t0.EventDate, SUM(mi.Portions * rf.SumFactValue) AS [Total Calories], MIN(t0.EventDate) AS [Date From], MAX(t0.EventDate) AS [Date To] FROM MealEvents t0
  LEFT JOIN TestGroupSubjects s ON s.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN MealEventTiming mt ON mt.MealEventKey = t0.MealEventKey
  LEFT JOIN MealIntake mi ON mi.MealEventTimingkey = mt.MealEventTimingKey
  LEFT JOIN MealPlanRecipes pr ON pr.MealPlanRecipeKey = mi.MealPlanRecipeKey
  LEFT JOIN Recip_FactValues rf ON rf.RecipeKey = pr.RecipeKey AND rf.FactDesc = 'Calories'
  LEFT JOIN Athletes t6 ON t6.AthleteKey = s.AthleteKey
  GROUP BY s.AthleteKey, t0.MealEventKey, t6.AthleteName, t0.EventDate
GO
CREATE VIEW Research_data_Sport AS SELECT s.AthleteKey, t0.SportEventKey, t0.SportEventResultKey, t3.AthleteName, t6.SportDesc, e.EventDate AS [Date From], e.EventDate AS [Date To], t5.TrainingUnitName, t0.Distance, t9.UOMDesc, t0.Placement, 1.0 * t0.Distance / (t0.Hrs * 3600 + t0.Minut * 60 + t0.Sec) AS [Speed per second], (t0.Hrs * 3600 + t0.Minut * 60 + t0.Sec) AS [Total Time Sec] FROM SportEventResults t0
  LEFT JOIN SportEvents e ON e.SportEventKey = t0.SportEventKey
  LEFT JOIN TestGroupSubjects s ON s.TestGroupSubjectKey = e.TestgroupSubjectKey
  LEFT JOIN Athletes t3 ON t3.AthleteKey = s.AthleteKey
  LEFT JOIN SportPlanTraining t4 ON t4.SportPlanTrainingKey = t0.SportPlanTrainingKey
  LEFT JOIN SportTraining t5 ON t5.SportTrainingKey = t4.SportTrainingKey
  LEFT JOIN Sports t6 ON t6.SportKey = t5.SportKey
  LEFT JOIN SportPlanTiming t7 ON t7.SportPlanTimingKey = e.SportPlanTimingKey
  LEFT JOIN SportPlans t8 ON t8.SportPlanKey = t7.SportPlanKey
  LEFT JOIN UOM t9 ON t9.UOMKey = t8.DistanceUOMKey
GO
CREATE VIEW Research_data_dietactualread AS SELECT s.AthleteKey, t0.ReadingEventKey, pt.ReadingTypeUOMKey, t7.AthleteName, t9.ReadingPlanName, MIN(t0.ReadingEventDate) AS [Date From], MAX(t0.ReadingEventDate) AS [Date To], rt.ReadingTypeDesc, AVG(tk.ReadingValue) AS avg_reading FROM ReadingEvents t0
  LEFT JOIN TestGroupSubjects s ON s.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN ReadingEventTiming et ON et.ReadingEventKey = t0.ReadingEventKey
  LEFT JOIN ReadingEventTaken tk ON tk.ReadingEventTimingKey = et.ReadingEventTimingKey
  LEFT JOIN ReadingPlanTypes pt ON pt.ReadingPlanTypeKey = tk.ReadingPlanTypeKey
  LEFT JOIN ReadingTypeUOM tu ON tu.ReadingTypeUOMKey = pt.ReadingTypeUOMKey
  LEFT JOIN ReadingTypes rt ON rt.ReadingTypeKey = tu.ReadingTypeKey
  LEFT JOIN Athletes t7 ON t7.AthleteKey = s.AthleteKey
  LEFT JOIN ReadingPlanDays t8 ON t8.ReadingPlanDayKey = t0.ReadingPlanDayKey
  LEFT JOIN ReadingPlans t9 ON t9.ReadingPlanKey = t8.ReadingPlanKey
  GROUP BY s.AthleteKey, t0.ReadingEventKey, pt.ReadingTypeUOMKey, t7.AthleteName, t9.ReadingPlanName, rt.ReadingTypeDesc
GO
CREATE VIEW Research_data_dietfacts AS SELECT ads.AthleteKey, t2.DietKey, t0.DietStageKey, t0.DietCompositionKey, t0.FactKey, t3.AthleteName, t4.DietDesc, t2.StageDesc, t5.DisplaySeq, t5.FactDesc, t6.QualifierDesc, t0.FactAmount AS Amount, t7.UOMDesc, ads.StartDate AS [Date From], ads.EndDate AS [Date To] FROM DietComposition t0
  LEFT JOIN AthleteDietStages ads ON ads.DietStageKey = t0.DietStageKey
  LEFT JOIN DietStages t2 ON t2.DietStageKey = t0.DietStageKey
  LEFT JOIN Athletes t3 ON t3.AthleteKey = ads.AthleteKey
  LEFT JOIN Diets t4 ON t4.DietKey = t2.DietKey
  LEFT JOIN Facts t5 ON t5.FactKey = t0.FactKey
  LEFT JOIN Diet_Qualifiers t6 ON t6.QualifierKey = t0.QualifierKey
  LEFT JOIN UOM t7 ON t7.UOMKey = t5.FactUOMKey
GO
CREATE VIEW Research_data_recup AS SELECT s.AthleteKey, t0.RecupEventKey, t4.AthleteName, MIN(t0.EventDate) AS [Date From], MAX(t0.EventDate) AS [Date To], AVG(1.0 * ts.ScoreKey) AS Avg_score FROM RecupEvents t0
  LEFT JOIN TestGroupSubjects s ON s.TestGroupSubjectKey = t0.TestGroupSubjectKey
  LEFT JOIN RecupEventScores es ON es.RecupEventKey = t0.RecupEventKey
  LEFT JOIN RecupTypeScores ts ON ts.RecupTypeScoreKey = es.RecupTypeScoreKey
  LEFT JOIN Athletes t4 ON t4.AthleteKey = s.AthleteKey
  GROUP BY s.AthleteKey, t0.RecupEventKey, t4.AthleteName
GO
