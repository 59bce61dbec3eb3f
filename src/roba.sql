CREATE TABLE totalq (
    item_title TEXT,
    item_repetion DOUBLE,
    area DOUBLE,
    circumference DOUBLE,
    height DOUBLE,
    floor_kind TEXT,
    floor_amount DOUBLE,
    ceiling_kind TEXT,
    ceiling_amount DOUBLE,
    wall_plaster_amount DOUBLE,
    wall_paint_amount DOUBLE,
    SkirtingorCadding_kind TEXT,
    SkirtingorCadding_amount DOUBLE
);
