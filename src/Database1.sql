CREATE TABLE IF NOT EXISTS "Troop Roster" (
    "Name" varchar(50),
    "Patrol" varchar(50),
    "Phone Number" varchar(50)
);
