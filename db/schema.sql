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

-- SOAPTreatment: the visit's treatment row (notes, providers, pictures' ink, log times), the treatments
-- given per area, the exercise log, and their lookups (treatment areas, treatments, exercises, listings).
CREATE TABLE phys_exam_daily_treatments (
    visit_id int PRIMARY KEY,
    patient_id int,
    case_id int,
    notes varchar(5000),
    notes_image text,
    notes_image2 text,
    treating_provider_id int,
    treating_provider2_id int,
    treating_provider2_sign_date datetime,
    tolerated varchar(50),
    log_duration varchar(10),
    log_start_time varchar(10),
    log_end_time varchar(10),
    log_notes varchar(2000),
    doctor_notes varchar(5000)
)
GO

CREATE TABLE phys_exam_daily_treatments_detail (
    daily_id int IDENTITY(1,1) PRIMARY KEY,
    visit_id int NOT NULL,
    area varchar(100),
    area_location varchar(50),
    treatment_details varchar(1000),
    treatment_id int,
    row_version int
)
GO

CREATE TABLE phys_exam_daily_treatments_log (
    daily_id int IDENTITY(1,1) PRIMARY KEY,
    visit_id int NOT NULL,
    treatment_area_id int,
    exercise_id int,
    area_location varchar(20),
    set1_reps varchar(10),
    set1_no varchar(10),
    set2_reps varchar(10),
    set2_no varchar(10),
    set3_reps varchar(10),
    set3_no varchar(10),
    comments varchar(1000),
    row_version int,
    create_dt datetime
)
GO

-- treatment_area_cat_id: 1 spine, 2 extremities, 3 other; major_group names the row's colour style.
CREATE TABLE treatment_area (
    treatment_area_id int PRIMARY KEY,
    area varchar(50),
    major_group varchar(50),
    treatment_area_cat_id int,
    status varchar(10),
    seq_no int,
    seq_no_activity int
)
GO

-- treatment_cat_id: 1 adjustments, 2 adjunctive therapy, 3 rehab. treatment_detail is the details
-- template (##number## and ^^label^choice^…^^ tags are filled in); auto_treatment_detail 'Y' fills it on choosing.
CREATE TABLE treatments (
    treatment_id int PRIMARY KEY,
    description varchar(100),
    treatment_detail varchar(1000),
    auto_treatment_detail char(1),
    treatment_cat_id int,
    status varchar(10),
    sequence_no int
)
GO

CREATE TABLE exercises (
    exercise_id int PRIMARY KEY,
    description varchar(100),
    status varchar(10)
)
GO

CREATE TABLE exercises_area_mapping (
    treatment_area_id int NOT NULL,
    exercise_id int NOT NULL,
    sequence_no int,
    PRIMARY KEY (treatment_area_id, exercise_id)
)
GO

CREATE TABLE subluxation_areas (
    subluxation_area_id int PRIMARY KEY,
    area varchar(50)
)
GO

CREATE TABLE subluxation_listings (
    subluxation_listing_id int PRIMARY KEY,
    listing varchar(50)
)
GO

CREATE TABLE subluxation_area_listings (
    subluxation_area_id int NOT NULL,
    subluxation_listing_id int NOT NULL,
    seq_no int,
    PRIMARY KEY (subluxation_area_id, subluxation_listing_id)
)
GO

CREATE TABLE phys_exam_subluxation (
    visit_id int NOT NULL,
    subluxation_area_id int NOT NULL,
    description varchar(100),
    prior_subluxation char(1),
    PRIMARY KEY (visit_id, subluxation_area_id)
)
GO

ALTER TABLE system_settings ADD adjustment_treatment_id int, adjunctive_treatment_id int, rehab_treatment_id int,
    enable_treatment_delete_all char(1), treatment_area_no_spill char(1), show_listings_only char(1),
    only_highlight_sublux char(1), treatment_row_move char(1)
GO
