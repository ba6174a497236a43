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

-- The lists of the swComboBox controls: for each ZComboBoxId, the query giving value and text.
CREATE TABLE combo_boxes (
    combo_box_id int NOT NULL PRIMARY KEY,
    query_text varchar(2000) NOT NULL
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
    Plan_Comments varchar(2000),
    -- SOAP and SOAPObjectiveOld
    Manipulation varchar(50),
    Tens varchar(50),
    Headache varchar(50),
    Jaw varchar(50),
    Neck varchar(50),
    Shoulder varchar(50),
    Arm varchar(50),
    Elbow varchar(50),
    Wrist varchar(50),
    Chest varchar(50),
    Midback varchar(50),
    LowBack varchar(50),
    Hips varchar(50),
    Buttocks varchar(50),
    Leg varchar(50),
    Knee varchar(50),
    Ankle varchar(50),
    Subjective_Comments varchar(2000),
    TendernessPVM varchar(50),
    TendernessPVMLeft varchar(50),
    TendernessPVMRight varchar(50),
    TendernessCervical varchar(50),
    TendernessThoracic varchar(50),
    TendernessLumbar varchar(50),
    TendernessOther varchar(50),
    TendernessOtherText varchar(100),
    IMTPVM varchar(50),
    IMTLeft varchar(50),
    IMTRight varchar(50),
    IMTCenter varchar(50),
    IMTCervical varchar(50),
    IMTThoracic varchar(50),
    IMTLumbar varchar(50),
    IMTOther varchar(50),
    IMTOtherText varchar(100),
    MFTPSuboccipitalis varchar(50),
    MFTPSuboccipitalisLeft varchar(50),
    MFTPSuboccipitalisRight varchar(50),
    MFTPSuboccipitalisCenter varchar(50),
    MFTPCervical varchar(50),
    MFTPThoracic varchar(50),
    MFTPOther varchar(50),
    MFTPOtherText varchar(100),
    SpasmPVM varchar(50),
    SpasmPVMLeft varchar(50),
    SpasmPVMRight varchar(50),
    SpasmPVMCenter varchar(50),
    SpasmCervical varchar(50),
    SpasmThoracic varchar(50),
    SpasmLumbar varchar(50),
    SpasmOther varchar(50),
    SpasmOtherText varchar(100),
    SwellingIncreased varchar(50),
    SwellingDecreased varchar(50),
    SwellingSame varchar(50),
    SwellingArea varchar(100),
    NoChange varchar(50),
    Exacerbation varchar(50),
    ExacerbationText varchar(255),
    NewCondition varchar(50),
    NewConditionText varchar(255),
    BecomingMoreActive varchar(50),
    Other varchar(50),
    OtherText varchar(255)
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

-- SOAPPlan2 (Plan): the visit's plan (soap2), its treatments and detailed goals, and what it lists
ALTER TABLE system_settings ADD treatment_row_move char(1), plan_sort_order varchar(10), enable_plan_counter char(1), hide_ink_edit_fields char(1)
GO

-- No patient_id or case_id: the plan counter joins it with visits and names those unqualified.
CREATE TABLE soap2 (
    visit_id int PRIMARY KEY,
    ObjectivePlan varchar(50),
    Plan_number_of_visits smallint,
    plan_start_dt datetime,
    Plan_Comments varchar(2000),
    Plan_goals varchar(2000),
    short_term_goal_duration int,
    short_term_goal_period varchar(20),
    long_term_goal_duration int,
    long_term_goal_period varchar(20),
    detail_goals_comment varchar(2000)
)
GO

CREATE TABLE treatment_categories (
    treatment_cat_id int PRIMARY KEY,
    description varchar(50)
)
GO

CREATE TABLE treatments (
    treatment_id int IDENTITY(1,1) PRIMARY KEY,
    treatment_cat_id int,
    description varchar(100),
    status varchar(10),
    sequence_no int,
    freq_count varchar(20),
    freq_time varchar(20),
    freq_duration varchar(20),
    purpose varchar(255),
    auto_purpose char(1)
)
GO

CREATE TABLE plans (
    plan_id int IDENTITY(1,1) PRIMARY KEY,
    description varchar(100),
    status varchar(10),
    sequence_no int,
    plan_comments varchar(2000),
    plan_goals varchar(2000)
)
GO

CREATE TABLE plan_treatments (
    plan_treatment_id int IDENTITY(1,1) PRIMARY KEY,
    plan_id int NOT NULL,
    treatment_id int NOT NULL,
    freq_count varchar(20),
    freq varchar(50),
    freq_time varchar(20),
    freq_duration varchar(20),
    freq_duration_span varchar(20),
    diagnostic_id int,
    purpose varchar(255),
    plan_order int
)
GO

CREATE TABLE phys_exam_treatments (
    phys_exam_treatment_id int IDENTITY(1,1) PRIMARY KEY,
    visit_id int NOT NULL,
    treatment_id int NOT NULL,
    freq_count varchar(20),
    freq varchar(50),
    freq_time varchar(20),
    freq_duration varchar(20),
    freq_duration_span varchar(20),
    diagnostic_id int,
    purpose varchar(255),
    plan_order int,
    row_version int
)
GO

CREATE TABLE diagnostic_codes (
    diagnostic_id int IDENTITY(1,1) PRIMARY KEY,
    code varchar(20),
    description varchar(255)
)
GO

CREATE TABLE phys_exam_diagnosis (
    visit_id int NOT NULL,
    diagnostic_id int NOT NULL,
    sequence_no int,
    PRIMARY KEY (visit_id, diagnostic_id)
)
GO

-- option_type_id: 1 action, 2 description, 3 amount qualifier
CREATE TABLE goal_options (
    option_id int IDENTITY(1,1) PRIMARY KEY,
    option_type_id int NOT NULL,
    description varchar(100),
    status varchar(10)
)
GO

-- treatment_area_cat_id: 1 spine, 2 extremities, 3 other
CREATE TABLE treatment_area (
    treatment_area_id int IDENTITY(1,1) PRIMARY KEY,
    treatment_area_cat_id int,
    area varchar(50),
    major_group varchar(50),
    seq_no int,
    status varchar(10)
)
GO

CREATE TABLE functional_items (
    functional_item_id int IDENTITY(1,1) PRIMARY KEY,
    functional_level_id int,
    functional_sub_level_id int,
    description varchar(255),
    sequence_no int,
    status varchar(10)
)
GO

CREATE TABLE phys_exam_function_limits (
    visit_id int NOT NULL,
    functional_item_id int NOT NULL,
    row_version int,
    create_dt datetime
)
GO

-- The Detailed Goals grid: one row per goal line; the *_id columns keep the goal option (or
-- treatment area) chosen, NULL when the text was written with "Other".
CREATE TABLE phys_exam_plan_goals (
    goal_id int IDENTITY(1,1) PRIMARY KEY,
    visit_id int NOT NULL,
    sequence_no int,
    term varchar(20),
    action_id int,
    action varchar(255),
    body_part_id int,
    body_part varchar(255),
    description_id int,
    description varchar(255),
    amount varchar(50),
    amount_qualifier_id int,
    amount_qualifier varchar(255),
    status varchar(20),
    status_dt datetime,
    row_version int
)
GO
