-- The purchase orders that Alexandria.aspx prints.
CREATE TABLE IF NOT EXISTS store (
    code integer PRIMARY KEY,
    brand text NOT NULL,
    address text NOT NULL
);

CREATE TABLE IF NOT EXISTS vendor (
    code text PRIMARY KEY,
    name text NOT NULL,
    address text NOT NULL,
    contact text NOT NULL
);

CREATE TABLE IF NOT EXISTS po_header (
    series text NOT NULL,
    po_date date NOT NULL,
    po_number integer NOT NULL,
    store_code integer NOT NULL REFERENCES store,
    pending boolean NOT NULL,
    vendor_code text NOT NULL REFERENCES vendor,
    reference_no text NOT NULL DEFAULT '',
    PRIMARY KEY (series, po_date, po_number, store_code)
);

CREATE TABLE IF NOT EXISTS po_line (
    series text NOT NULL,
    po_date date NOT NULL,
    po_number integer NOT NULL,
    store_code integer NOT NULL,
    line_no integer NOT NULL,
    code text NOT NULL,
    description text NOT NULL,
    quantity numeric NOT NULL,
    unit text NOT NULL,
    rate numeric NOT NULL,
    PRIMARY KEY (series, po_date, po_number, store_code, line_no),
    FOREIGN KEY (series, po_date, po_number, store_code) REFERENCES po_header ON DELETE CASCADE
);
