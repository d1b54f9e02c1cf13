-- The database of the MSDS site (SQLite). The three tables match the definitions in
-- src/Business (MSDSTreeDefinition, MaterialSafetyDataSheetDefinition,
-- MaterialSafetyDataSheetIngredientDefinition); column order and types follow them.

CREATE TABLE MSDSTree (
    ID int NOT NULL PRIMARY KEY,
    PARENT_ID int,
    Category varchar(150)
);

CREATE TABLE MaterialSafetyDataSheet (
    ProductNumber varchar(30) NOT NULL PRIMARY KEY,
    ProductName varchar(100),
    CategoryID int REFERENCES MSDSTree(ID),
    DateofMSDS datetime,
    TechnicalReviewDate datetime,
    Submitter varchar(50),
    TradeChemicalSynonyms varchar(255),
    Formula varchar(100),
    RTECS varchar(50),
    CASNumber varchar(20),
    Health int,
    Flammability int,
    Reactivity int,
    ManufacturerName varchar(100),
    ManufacturerAddress varchar(255),
    ManufacturerCountry varchar(50),
    GeneralInfoTelephone varchar(50),
    EmergencyTelephone varchar(50),
    CAGE varchar(20),
    PreparerName varchar(100),
    PreparerAddress varchar(255),
    PreparerTelephone varchar(50),
    ContractorName varchar(100),
    ContractorAddress varchar(255),
    ContractorTelephone varchar(50),
    CompositonInfoOnIngredients text,
    HazardsIdentification text,
    FirstAidMeasures text,
    FireFightingMeasure text,
    FireFightingProcedure varchar(255),
    FireExtinguisherType varchar(255),
    FireExplosionHazards varchar(255),
    AccidentalReleaseMeasure text,
    HandlingandStorage text,
    ExposureControlsProtection text,
    RespiratoryProtection varchar(255),
    Ventilation varchar(255),
    VentilationMechanical bit,
    VentilationLocalExhaust bit,
    HandProtection varchar(255),
    EyeProtection varchar(255),
    OtherProtectiveEquipment varchar(255),
    PhysicalChemicalProperties text,
    MeltingPoint varchar(50),
    BoilingPoint varchar(50),
    VaporPressure varchar(50),
    VaporDensity varchar(50),
    SolubilityInWater varchar(50),
    AppearanceAndOdor varchar(50),
    FlashPoint varchar(50),
    SpecificGravity varchar(50),
    PercentVolatileByVolume varchar(50),
    EvaporationRate varchar(50),
    EvaporationStandard varchar(50),
    AutoIgnitionTemperature varchar(50),
    LowerFlammLimitIinAir varchar(50),
    UpperFlammLimitIinAir varchar(50),
    StabilityReactivityData text,
    Stability varchar(255),
    MaterialsToAvoid varchar(255),
    HazardousDecompositionProducts varchar(255),
    HazardousPolymerization varchar(255),
    ToxicologicalInformation text,
    ConditionToAvoid varchar(255),
    EcologicalInformation text,
    DisposalConsiderations text,
    TransportInformation varchar(255),
    RegulatoryInformation text,
    OtherInformation text,
    HAZCOMLabelInformation text
);

CREATE TABLE MaterialSafetyDataSheetIngredient (
    ProductNumber varchar(30) NOT NULL REFERENCES MaterialSafetyDataSheet(ProductNumber),
    IngredientCASNo varchar(20) NOT NULL,
    IngredientName varchar(100),
    IngredientPercent varchar(20),
    OSHAPEL varchar(50),
    ACGIHTLV varchar(50),
    IngredientDim varchar(20),
    Sara313 bit,
    ExposureLimits varchar(50),
    OzoneDepletingChemical bit,
    PRIMARY KEY (ProductNumber, IngredientCASNo)
);

-- The categories the sheet pages pick from; no screen edits this table.
INSERT INTO MSDSTree (ID, PARENT_ID, Category) VALUES (1, NULL, 'Solvents');
INSERT INTO MSDSTree (ID, PARENT_ID, Category) VALUES (2, NULL, 'Acids');
INSERT INTO MSDSTree (ID, PARENT_ID, Category) VALUES (3, NULL, 'Bases');
INSERT INTO MSDSTree (ID, PARENT_ID, Category) VALUES (4, NULL, 'Oxidizers');
INSERT INTO MSDSTree (ID, PARENT_ID, Category) VALUES (5, NULL, 'Compressed Gases');
