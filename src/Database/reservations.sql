-- The reservation table and the four stored procedures that DBConn.ConfServ calls (MariaDB).
-- Each procedure takes its parameters in the order DBConn adds them, since they are bound by position.

CREATE TABLE reservation (
    ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    ContactName VARCHAR(255),
    Address TEXT,
    CityState VARCHAR(255),
    Zip TEXT,
    Email VARCHAR(255),
    Website TEXT,
    DHSOP VARCHAR(255),
    DHSOPEmail TEXT,
    `Index` VARCHAR(255),
    Approver TEXT,
    ApproverPhone VARCHAR(255),
    ApproverEmail TEXT,
    Member VARCHAR(255),
    MemberPhone TEXT,
    MemberEmail VARCHAR(255),
    Member3 TEXT,
    Member3Phone VARCHAR(255),
    Member3Email TEXT
);

DELIMITER //

CREATE PROCEDURE insertReservation(
    p_ContactName VARCHAR(255), p_Address VARCHAR(4000), p_CityState VARCHAR(255), p_Zip VARCHAR(4000),
    p_Email VARCHAR(255), p_Website VARCHAR(4000), p_DHSOP VARCHAR(255), p_DHSOPEmail VARCHAR(4000),
    p_Index VARCHAR(255), p_Approver VARCHAR(4000), p_ApproverPhone VARCHAR(255), p_ApproverEmail VARCHAR(4000),
    p_Member VARCHAR(255), p_MemberPhone VARCHAR(4000), p_MemberEmail VARCHAR(255), p_Member3 VARCHAR(4000),
    p_Member3Phone VARCHAR(255), p_Member3Email VARCHAR(4000))
BEGIN
    INSERT INTO reservation (ContactName, Address, CityState, Zip, Email, Website, DHSOP, DHSOPEmail, `Index`,
        Approver, ApproverPhone, ApproverEmail, Member, MemberPhone, MemberEmail, Member3, Member3Phone, Member3Email)
    VALUES (p_ContactName, p_Address, p_CityState, p_Zip, p_Email, p_Website, p_DHSOP, p_DHSOPEmail, p_Index,
        p_Approver, p_ApproverPhone, p_ApproverEmail, p_Member, p_MemberPhone, p_MemberEmail, p_Member3, p_Member3Phone, p_Member3Email);
END //

CREATE PROCEDURE reservationList()
BEGIN
    SELECT * FROM reservation ORDER BY ID;
END //

CREATE PROCEDURE reservationByID(p_ID INT)
BEGIN
    SELECT * FROM reservation WHERE ID = p_ID;
END //

CREATE PROCEDURE updateReservation(p_ID INT,
    p_ContactName VARCHAR(255), p_Address VARCHAR(4000), p_CityState VARCHAR(255), p_Zip VARCHAR(4000),
    p_Email VARCHAR(255), p_Website VARCHAR(4000), p_DHSOP VARCHAR(255), p_DHSOPEmail VARCHAR(4000),
    p_Index VARCHAR(255), p_Approver VARCHAR(4000), p_ApproverPhone VARCHAR(255), p_ApproverEmail VARCHAR(4000),
    p_Member VARCHAR(255), p_MemberPhone VARCHAR(4000), p_MemberEmail VARCHAR(255), p_Member3 VARCHAR(4000),
    p_Member3Phone VARCHAR(255), p_Member3Email VARCHAR(4000))
BEGIN
    UPDATE reservation SET ContactName = p_ContactName, Address = p_Address, CityState = p_CityState, Zip = p_Zip,
        Email = p_Email, Website = p_Website, DHSOP = p_DHSOP, DHSOPEmail = p_DHSOPEmail, `Index` = p_Index,
        Approver = p_Approver, ApproverPhone = p_ApproverPhone, ApproverEmail = p_ApproverEmail, Member = p_Member,
        MemberPhone = p_MemberPhone, MemberEmail = p_MemberEmail, Member3 = p_Member3, Member3Phone = p_Member3Phone,
        Member3Email = p_Member3Email
    WHERE ID = p_ID;
END //

DELIMITER ;
