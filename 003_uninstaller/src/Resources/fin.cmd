@echo off
del /f /q "C:\del.cmd"
del /f /q "C:\fin.cmd"
