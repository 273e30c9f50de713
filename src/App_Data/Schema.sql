-- The home page's tables: the users' notifications and their handshake requests.
CREATE TABLE IF NOT EXISTS Notifications (
    NotificationID serial PRIMARY KEY,
    UserID varchar(255) NOT NULL,
    NotificationType varchar(255) NOT NULL,
    Notification text NOT NULL,
    NotificationImage varchar(255) NOT NULL
);

CREATE TABLE IF NOT EXISTS HandshakeRequests (
    HandshakeRequestID serial PRIMARY KEY,
    UserID varchar(255) NOT NULL,
    Outstanding boolean NOT NULL DEFAULT true
);
