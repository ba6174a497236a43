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

-- SOAPAssessment: two complaints for visit 1; visit 2 has none.
INSERT INTO patient_complaints (patient_id, case_id, visit_id, image_area_id, complaint_area, full_text, feeling_today, pain_level, assessment_today)
VALUES (1, 1, 1, 1, 'Neck', 'Sharp pain on turning the head to the left.', 'Better', '4', 'Better')
INSERT INTO patient_complaints (patient_id, case_id, visit_id, image_area_id, complaint_area, full_text, feeling_today, pain_level, assessment_today)
VALUES (1, 1, 1, 5, 'Low Back', 'Dull ache after sitting', 'Worse', '6', 'Worse')

-- SOAP and SOAPObjectiveOld: the visit's Subjective, Objective and Assessment values
UPDATE soap SET Neck = 'Better', LowBack = 'Worse', Headache = 'Same', Subjective_Comments = 'Less neck stiffness since the last visit.',
    TendernessPVM = 'Y', TendernessPVMLeft = 'Y', TendernessLumbar = 'Y', IMTCervical = 'Y', MFTPSuboccipitalis = 'Y',
    SpasmLumbar = 'Y', SwellingDecreased = 'Y', SwellingArea = 'Right knee', Exacerbation = 'Y', ExacerbationText = 'Lifting boxes at work.'
WHERE visit_id = 1
GO
