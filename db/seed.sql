-- Rows the screens start from: one patient with one case and two visits.

INSERT INTO patients (first_name, last_name, title, sex, birth_date) VALUES ('Jane', 'Doe', 'Ms.', 'F', '1980-03-15')

INSERT INTO cases (patient_id, description, accident_date) VALUES (1, 'Auto accident', '2026-01-02')

INSERT INTO visit_type (visit_type_id, description) VALUES (1, 'Initial Exam')
INSERT INTO visit_type (visit_type_id, description) VALUES (2, 'Daily Visit')

INSERT INTO visits (patient_id, case_id, visit_type_id, visit_date) VALUES (1, 1, 1, '2026-01-05 09:00:00')
INSERT INTO visits (patient_id, case_id, visit_type_id, visit_date) VALUES (1, 1, 2, '2026-01-08 10:30:00')

INSERT INTO providers (provider_id, first_name, last_name) VALUES (1, 'John', 'Smith')
INSERT INTO providers (provider_id, first_name, last_name) VALUES (2, 'Mary', 'Jones')

INSERT INTO combo_boxes (combo_box_id, query_text) VALUES (5, 'select provider_id, last_name + '', '' + first_name from providers order by last_name, first_name')

INSERT INTO system_settings (setting_id) VALUES (1)

INSERT INTO soap (visit_id, patient_id, case_id, hot, Massage, Ultrasound, Plan_Comments)
VALUES (1, 1, 1, 'Y', 'Y', 'Y', 'Three visits a week for four weeks.')

INSERT INTO visits_large_text (visit_id, patient_id, case_id, mri_results)
VALUES (1, 1, 1, 'MRI of the lumbar spine: mild disc bulge at L4-L5, no nerve root compression.')

INSERT INTO phys_exam_red_yellow_flags (visit_id, patient_id, case_id, red_trauma, yellow_moods)
VALUES (1, 1, 1, 'Y', 'Y')
GO

-- SOAP and SOAPObjectiveOld: the visit's Subjective, Objective and Assessment values
UPDATE soap SET Neck = 'Better', LowBack = 'Worse', Headache = 'Same', Subjective_Comments = 'Less neck stiffness since the last visit.',
    TendernessPVM = 'Y', TendernessPVMLeft = 'Y', TendernessLumbar = 'Y', IMTCervical = 'Y', MFTPSuboccipitalis = 'Y',
    SpasmLumbar = 'Y', SwellingDecreased = 'Y', SwellingArea = 'Right knee', Exacerbation = 'Y', ExacerbationText = 'Lifting boxes at work.'
WHERE visit_id = 1
GO

-- SOAPTreatment: treatment areas, treatments with detail templates, exercises by area, the settings,
-- and visit 1's treatment row, two treatments given and one exercise logged.
INSERT INTO treatment_area (treatment_area_id, area, major_group, treatment_area_cat_id, status, seq_no, seq_no_activity) VALUES
    (1, 'C0', 'Cervical', 1, 'Active', 1, NULL), (2, 'C1', 'Cervical', 1, 'Active', 2, NULL), (3, 'C2', 'Cervical', 1, 'Active', 3, NULL),
    (4, 'C5', 'Cervical', 1, 'Active', 4, NULL), (5, 'C7', 'Cervical', 1, 'Active', 5, NULL), (6, 'T1', 'Thoracic', 1, 'Active', 6, NULL),
    (7, 'T6', 'Thoracic', 1, 'Active', 7, NULL), (8, 'T12', 'Thoracic', 1, 'Active', 8, NULL), (9, 'L1', 'Lumbar', 1, 'Active', 9, NULL),
    (10, 'L4', 'Lumbar', 1, 'Active', 10, NULL), (11, 'L5', 'Lumbar', 1, 'Active', 11, NULL), (12, 'S1', 'Sacrum', 1, 'Active', 12, NULL),
    (13, 'Coccyx', 'Sacrum', 1, 'Inactive', 13, NULL),
    (20, 'Shoulder', 'Extremity', 2, 'Active', 1, 3), (21, 'Elbow', 'Extremity', 2, 'Active', 2, NULL), (22, 'Knee', 'Extremity', 2, 'Active', 3, 4),
    (30, 'Neck', 'Other', 3, 'Active', 1, 1), (31, 'Low Back', 'Other', 3, 'Active', 2, 2), (32, 'TMJ', 'Other', 3, 'Active', 3, NULL)

INSERT INTO treatments (treatment_id, description, treatment_detail, auto_treatment_detail, treatment_cat_id, status, sequence_no) VALUES
    (1, 'Diversified adjustment', NULL, 'N', 1, 'Active', 1), (2, 'Activator adjustment', 'Setting ##Force##', 'N', 1, 'Active', 2),
    (3, 'Electrical stimulation', '^^Type^IFC^TENS^Russian^^ for ##Minutes## minutes', 'Y', 2, 'Active', 1),
    (4, 'Ultrasound', '##Watts## w/cm2', 'N', 2, 'Active', 2), (5, 'Hot pack', NULL, 'N', 2, 'Inactive', 3),
    (6, 'Therapeutic exercise', '##Minutes## minutes', 'N', 3, 'Active', 1)

INSERT INTO exercises (exercise_id, description, status) VALUES
    (1, 'Chin tucks', 'Active'), (2, 'Neck rotation', 'Active'), (3, 'Bird dog', 'Active'), (4, 'Pelvic tilt', 'Active'),
    (5, 'Wall slides', 'Active'), (6, 'Straight leg raise', 'Active'), (7, 'Cat stretch', 'Inactive')

INSERT INTO exercises_area_mapping (treatment_area_id, exercise_id, sequence_no) VALUES
    (30, 1, 1), (30, 2, 2), (31, 3, 1), (31, 4, 2), (31, 7, 3), (20, 5, 1), (22, 6, 1)

UPDATE system_settings SET adjustment_treatment_id = 1, adjunctive_treatment_id = 3, rehab_treatment_id = 6,
    enable_treatment_delete_all = 'Y', treatment_area_no_spill = 'N', show_listings_only = 'N', only_highlight_sublux = 'N', treatment_row_move = 'Y'

INSERT INTO phys_exam_daily_treatments (visit_id, patient_id, case_id, notes, treating_provider_id, tolerated, log_duration, doctor_notes)
VALUES (1, 1, 1, 'Patient tolerated treatment well.', 1, 'No Pain', '20', 'Ask about the new mattress.')

INSERT INTO phys_exam_daily_treatments_detail (visit_id, area, area_location, treatment_details, treatment_id, row_version) VALUES
    (1, 'C5', 'Left', NULL, 1, 1), (1, 'L4 to L5', 'Bilaterally', 'IFC for 10 minutes', 3, 1)

INSERT INTO phys_exam_daily_treatments_log (visit_id, treatment_area_id, exercise_id, area_location, set1_reps, set1_no, comments, row_version, create_dt)
VALUES (1, 30, 1, 'Both', '10', '2', 'Slow', 1, '2026-01-05 09:30:00')
GO
