@echo off
rd /s /q "C:\TOS File Encryptor"
