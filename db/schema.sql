-- The program's tables, in T-SQL as SQL Server accepts it. One CREATE TABLE per table.
-- Check boxes save a text value, so their columns are varchar.

CREATE TABLE patients (
    patient_id int IDENTITY(1,1) PRIMARY KEY,
    first_name varchar(50),
    last_name varchar(50),
    title varchar(20),
    sex char(1),
    birth_date datetime
)
GO

CREATE TABLE cases (
    case_id int IDENTITY(1,1) PRIMARY KEY,
    patient_id int NOT NULL,
    description varchar(100),
    accident_date datetime
)
GO

CREATE TABLE visit_type (
    visit_type_id int PRIMARY KEY,
    description varchar(50)
)
GO

CREATE TABLE visits (
    visit_id int IDENTITY(1,1) PRIMARY KEY,
    patient_id int NOT NULL,
    case_id int,
    visit_type_id int,
    visit_date datetime
)
GO

CREATE TABLE providers (
    provider_id int PRIMARY KEY,
    first_name varchar(50),
    last_name varchar(50)
)
GO

CREATE TABLE system_settings (
    setting_id int PRIMARY KEY
)
GO

CREATE TABLE audit_trail (
    audit_id int IDENTITY(1,1) PRIMARY KEY,
    screen_id int,
    patient_id int,
    case_id int,
    visit_id int,
    original_value varchar(4000),
    new_value varchar(4000),
    table_name varchar(100),
    column_name varchar(100),
    audit_type char(1),
    audit_date datetime
)
GO

CREATE TABLE soap (
    visit_id int PRIMARY KEY,
    patient_id int,
    case_id int,
    hot varchar(50),
    Cold varchar(50),
    accupuncture varchar(50),
    Massage varchar(50),
    Paraffin varchar(50),
    Swiss varchar(50),
    Tens_unit varchar(50),
    Ultrasound varchar(50),
    Diathermy varchar(50),
    Iontophoreses varchar(50),
    Myofacial varchar(50),
    Russian varchar(50),
    Spray varchar(50),
    Therapeutic varchar(50),
    Activities varchar(50),
    Electrical varchar(50),
    Joint varchar(50),
    Neuro varchar(50),
    Spinal varchar(50),
    Exercises varchar(50),
    Traction varchar(50),
    Wobble varchar(50),
    interferential varchar(50),
    ObjectivePlan varchar(50),
    Plan_Comments varchar(2000)
)
GO

CREATE TABLE visits_large_text (
    visit_id int PRIMARY KEY,
    patient_id int,
    case_id int,
    mri_results text
)
GO

CREATE TABLE phys_exam_red_yellow_flags (
    visit_id int PRIMARY KEY,
    patient_id int,
    case_id int,
    red_over50 varchar(50),
    red_unremitting varchar(50),
    red_neurological varchar(50),
    red_steriods varchar(50),
    red_weight varchar(50),
    red_fever varchar(50),
    red_history varchar(50),
    red_trauma varchar(50),
    red_cauda varchar(50),
    red_other varchar(max),
    yellow_support varchar(50),
    yellow_shiftwork varchar(50),
    yellow_history varchar(50),
    yellow_claim varchar(50),
    yellow_beliefs varchar(50),
    yellow_moods varchar(50),
    yellow_sickness varchar(50),
    yellow_probwork varchar(50),
    yellow_jobsat varchar(50),
    yellow_heavywork varchar(50),
    yellow_social varchar(50),
    yellow_harmful varchar(50),
    yellow_other varchar(max),
    progression_location varchar(50),
    progression_change varchar(50),
    older_over40 varchar(50),
    onset_thunderclap varchar(50),
    onset_worst varchar(50),
    neurologic_dysarthria varchar(50),
    neurologic_hemisensory varchar(50),
    neurologic_diplopia varchar(50),
    neurologic_hemiparesis varchar(50),
    systemic_hiv varchar(50),
    systemic_weight varchar(50),
    systemic_malignancy varchar(50),
    systemic_meningismus varchar(50),
    systemic_fever varchar(50),
    risk_smoking varchar(50),
    risk_oral varchar(50),
    risk_aura varchar(50),
    risk_under45 varchar(50)
)
GO

-- SOAPSubjective and PriorVisits: the body areas of the Subjective tab and the New Condition tab on
-- soap, pain levels of the areas that are worse, the patient's complaints per visit (written by the
-- complaints builder, rated on the Subjective screen), the case types PriorVisits lists cases by,
-- and the settings the screen reads.
ALTER TABLE soap ADD Headache varchar(50), Jaw varchar(50), Neck varchar(50), Shoulder varchar(50),
    Arm varchar(50), Elbow varchar(50), Wrist varchar(50), Chest varchar(50), Midback varchar(50),
    LowBack varchar(50), Hips varchar(50), Buttocks varchar(50), Leg varchar(50), Knee varchar(50),
    Ankle varchar(50), Foot varchar(50), overall_pain varchar(10), overall_health varchar(10),
    Subjective_Comments varchar(2000), onset datetime, nc_last datetime, palliative varchar(500),
    provocative varchar(500), quality_sharp varchar(50), quality_dull varchar(50),
    quality_stabbing varchar(50), quality_other varchar(50), quality_other_loc varchar(500),
    sight varchar(500), radiating varchar(50), radiating_where varchar(50), severity varchar(50),
    timing varchar(50), timing_other varchar(500), notablesymp varchar(500)
GO

CREATE TABLE phys_exam_additional_details (
    visit_id int NOT NULL,
    table_name varchar(100) NOT NULL,
    column_name varchar(100) NOT NULL,
    label_shown varchar(100),
    pain_level varchar(10),
    PRIMARY KEY (visit_id, table_name, column_name)
)
GO

CREATE TABLE image_areas (
    image_area_id int PRIMARY KEY,
    description varchar(100)
)
GO

CREATE TABLE patient_complaints (
    complaint_id int IDENTITY(1,1) PRIMARY KEY,
    patient_id int NOT NULL,
    case_id int,
    visit_id int NOT NULL,
    image_area_id int,
    complaint_text varchar(4000),
    feeling_today varchar(10),
    pain_level varchar(10),
    assessment_today varchar(50)
)
GO

ALTER TABLE cases ADD case_type_id int, ext_case_type_id int, case_description varchar(100)
GO

CREATE TABLE case_type (
    case_type_id int PRIMARY KEY,
    description varchar(100)
)
GO

CREATE TABLE external_case_type (
    ext_case_type_id int PRIMARY KEY,
    description varchar(100)
)
GO

CREATE TABLE external_case_type_map (
    external_case_type_id int NOT NULL,
    case_type_id int NOT NULL
)
GO

ALTER TABLE system_settings ADD version2_only char(1), expand_notes_text char(1)
GO
