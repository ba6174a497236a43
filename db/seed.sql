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

-- FunctionLimits and FunctionPrior: three levels with their sub-levels and items (one item no longer active);
-- visit 1 has one functional limit and one prior level ticked
INSERT INTO functional_levels (description, sequence_no, status) VALUES ('Mobility', 1, 'Active')
INSERT INTO functional_levels (description, sequence_no, status) VALUES ('Self-care', 2, 'Active')
INSERT INTO functional_levels (description, sequence_no, status) VALUES ('Lifting and carrying', 3, 'Active')
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (1, 'Walking', 1, 'Active')
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (1, 'Standing', 2, NULL)
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (1, 'Sitting', 3, 'Active')
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (2, 'Dressing', 1, 'Active')
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (2, 'Bathing', 2, NULL)
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (3, 'Lifting', 1, 'Active')
INSERT INTO functional_sub_levels (functional_level_id, description, sequence_no, status) VALUES (3, 'Carrying', 2, NULL)
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 1, 'Walks less than one block', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 1, 'Needs a cane to walk', 2, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 1, 'Cannot climb stairs', 3, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 2, 'Stands less than 15 minutes', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 2, 'Stands less than one hour', 2, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 3, 'Sits less than 30 minutes', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 3, 'Sits less than two hours', 2, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (2, 4, 'Needs help with socks and shoes', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (2, 4, 'Cannot raise the arms to dress', 2, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (2, 5, 'Needs help in and out of the tub', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (3, 6, 'Cannot lift more than 10 pounds', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (3, 6, 'Cannot lift from the floor', 2, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (3, 7, 'Cannot carry groceries', 1, 'Active')
INSERT INTO functional_items (functional_level_id, functional_sub_level_id, description, sequence_no, status) VALUES (1, 1, 'Walks only indoors', 4, 'Inactive')
INSERT INTO phys_exam_function_limits (visit_id, functional_item_id, row_version, create_dt) VALUES (1, 4, 1, '2026-01-05 09:10:00')
INSERT INTO phys_exam_function_prior (visit_id, functional_item_id, row_version, create_dt) VALUES (1, 1, 1, '2026-01-05 09:10:00')
GO

-- DutiesDuress and LossEnjoyment: levels of each type with their items, some with %1..%3 to fill in;
-- visit 1 has one duty under duress and one loss of enjoyment with their values
INSERT INTO duress_loss_levels (duress_loss_type_id, description, sequence_no, status) VALUES (1, 'Work', 1, 'Active')
INSERT INTO duress_loss_levels (duress_loss_type_id, description, sequence_no, status) VALUES (1, 'Household', 2, 'Active')
INSERT INTO duress_loss_levels (duress_loss_type_id, description, sequence_no, status) VALUES (2, 'Recreation', 1, 'Active')
INSERT INTO duress_loss_levels (duress_loss_type_id, description, sequence_no, status) VALUES (2, 'Social', 2, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (1, 'Works %1 hours a day despite pain', 1, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (1, 'Lifts %1 pounds at work with pain in the %2', 2, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (1, 'Sits at a computer with pain', 3, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (2, 'Cares for %1 children despite pain', 1, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (2, 'Does the laundry with pain', 2, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (2, 'Mows the lawn every %1 days, resting after %2 minutes', 3, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (3, 'Can no longer play %1', 1, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (3, 'Stopped %1 after %2 minutes because of %3', 2, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (3, 'Cannot go dancing', 3, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (4, 'Missed %1 family events', 1, 'Active')
INSERT INTO duress_loss_items (duress_loss_level_id, description, sequence_no, status) VALUES (4, 'Cannot hold a grandchild', 2, 'Active')
INSERT INTO phys_exam_duties_duress (visit_id, duress_loss_item_id, row_version, create_dt, variable1, variable2, variable3) VALUES (1, 1, 1, '2026-01-05 09:10:00', '10', NULL, NULL)
INSERT INTO phys_exam_loss_enjoyment (visit_id, duress_loss_item_id, row_version, create_dt, variable1, variable2, variable3) VALUES (1, 7, 1, '2026-01-05 09:10:00', 'golf', NULL, NULL)
GO
