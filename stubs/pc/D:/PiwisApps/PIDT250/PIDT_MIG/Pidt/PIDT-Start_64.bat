:: Stand-in for the PIDT_MIG start script: reports that it started.
echo PIDT_MIG/Pidt/PIDT-Start_64.bat started>> pc.log
