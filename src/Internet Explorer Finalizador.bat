@echo off
taskkill /F /IM iexplore.exe
