-- The privator database that the three TableAdapter parts read and write, and the login of My.MySettings' privatorConnectionString.
DROP DATABASE IF EXISTS `privator`;
CREATE DATABASE `privator`;
CREATE OR REPLACE USER 'privator'@'localhost' IDENTIFIED BY 'privator';
GRANT ALL PRIVILEGES ON `privator`.* TO 'privator'@'localhost';
USE `privator`;

CREATE TABLE `tblpackage` (
  `Package_id` int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Motherboard` text,
  `Processor` text,
  `HDD` text,
  `RAM` text,
  `Graphic_Card` text,
  `Case` text,
  `Price` double
);

CREATE TABLE `tblspare` (
  `Product_id` int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Product_type` text,
  `Product_name` text,
  `Manufacturer` text,
  `Price` double
);
