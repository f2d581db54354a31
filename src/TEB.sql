-- Sample data for the table that the search window reads. Builds that are not on Windows make
-- TEB.mdb from this file with sqlite3.
CREATE TABLE AllVol_07092020 (
    "ARE" TEXT,
    "Reference1 (SII)" TEXT,
    "Reference2 (EI) = EpigraphiaIndica" TEXT,
    "Reference3 (KK or DK or KGMK, āvaṇam etc)" TEXT,
    "Reference4 (TAS, IPS, etc)" TEXT,
    "Type of Inscription (Stone, Hero Stone, Copper Plate)" TEXT,
    "District" TEXT,
    "Taluk" TEXT,
    "Place (ūr)" TEXT,
    "Find place" TEXT,
    "Location" TEXT,
    "Dynasty" TEXT,
    "King's name" TEXT,
    "Regnal year" TEXT,
    "Date" TEXT,
    "Language(s) of inscription : Tamil, Sanskrit" TEXT,
    "Script(s): Tamiḷ-Brāhmī, Vaṭṭeḻuttu, Tamil, Grantha" TEXT,
    "Object / Type of donation" TEXT
);

INSERT INTO AllVol_07092020 VALUES
('ARE 1 of 1905', 'SII 2, 1', 'EI 19, 12', 'KK 1', 'TAS 1', 'Stone', 'Thanjavur', 'Thanjavur', 'Thanjavur || தஞ்சாவூர்', 'Bṛhadīśvara temple', 'Base of the central shrine', 'Cōḻa', 'Rājarāja I', '25', '1010 CE', 'Tamil', 'Tamil', 'Gift of lamps'),
('ARE 52 of 1907', 'SII 3, 45', NULL, 'DK 7', 'TAS 4', 'Copper Plate', 'Thanjavur', 'Kumbakonam', 'Tiruvidaimarudur || Tiruviṭaimarutūr', 'Mahālingasvāmi temple', 'North wall', 'Cōḻa', 'Rājendra I', '8', '1020 CE', 'Tamil, Sanskrit', 'Tamil, Grantha', 'Land grant'),
('ARE 310 of 1908', 'SII 14, 20', 'EI 4, 33', 'KGMK 3', 'IPS 2', 'Stone', 'Madurai', 'Melur', 'Anaimalai || Āṉaimalai', 'Narasiṅga Perumāḷ temple', 'Rock face', 'Pāṇṭiya', 'Māṟañcaṭaiyaṉ', '3', '770 CE', 'Tamil', 'Vaṭṭeḻuttu', 'Cave temple'),
('ARE 44 of 1926', 'SII 14, 88', 'EI 25, 7', 'āvaṇam 2', 'TAS 6', 'Stone', 'Madurai', 'Madurai', 'Madurai || மதுரை', 'Mīnākṣi temple', 'South gateway', 'Pāṇṭiya', 'Jaṭāvarman Sundara Pāṇṭiya I', '7', '1258 CE', 'Tamil', 'Tamil', 'Gift of land'),
('ARE 95 of 1911', 'SII 17, 110', 'EI 8, 3', 'KK 9', 'IPS 11', 'Hero Stone', 'Dharmapuri', 'Harur', 'Kīḻ Moṭṭūr', 'Field', 'Near the headman''s tank', 'Pallava', 'Mahēndravarman I', '12', '630 CE', 'Tamil', 'Tamiḷ-Brāhmī', 'Hero stone');
