:: Stand-in for the PIDT 38.250 start script: reports that it started.
echo PIDT/Pidt/PIDT-Start_64.bat started>> pc.log
