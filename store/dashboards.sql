-- The stored dashboards that xEBD490010 edits.
CREATE TABLE IF NOT EXISTS dashboards (
    id bigserial PRIMARY KEY,
    name text NOT NULL,
    xml_name text NOT NULL,
    xml_content text NOT NULL
);
