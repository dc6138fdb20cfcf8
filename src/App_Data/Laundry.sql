-- Laundry schema for the vendor issue/return register. Safe to run again.
CREATE TABLE IF NOT EXISTS laundry_item (
    item_code  varchar(20)  PRIMARY KEY,
    item_name  varchar(100) NOT NULL,
    item_group varchar(50)  NOT NULL DEFAULT '',
    status     varchar(1)   NOT NULL DEFAULT 'A'
);

CREATE TABLE IF NOT EXISTS laundry_vendor (
    vendor_code varchar(20)  PRIMARY KEY,
    vendor_name varchar(100) NOT NULL
);

-- One row for each issue of an item to a vendor (I) and each return from it (R).
CREATE TABLE IF NOT EXISTS laundry_vendor_movement (
    movement_id   serial      PRIMARY KEY,
    vendor_code   varchar(20) NOT NULL REFERENCES laundry_vendor,
    movement_date date        NOT NULL,
    item_code     varchar(20) NOT NULL REFERENCES laundry_item,
    movement_type varchar(1)  NOT NULL CHECK (movement_type IN ('I', 'R')),
    quantity      integer     NOT NULL
);
